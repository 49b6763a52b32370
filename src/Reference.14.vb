' Defines the SOAP-encoded message types for two service namespaces: a motor-manufacturer lookup
' under the carselection namespace, and a family of axle lookups under the axlesselection
' namespace. Each call has a Request class whose fields are serialized through the
' System.Xml.Serialization SOAP attributes. It also has a Response class holding a status code, a
' status text and a data member. The data member is a RecordSeq wrapper that pairs an array of
' Record objects with a separate empty flag, and axle records nest further sequences for body
' types, wheelbases and detail rows. Every class is a plain holder whose properties read and write
' a private backing field without checks, so no call order is required and any validation is left
' to callers. Option Strict Off permits implicit narrowing conversions and late binding here, so
' some type mistakes in edits only show at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' One manufacturer row in the carselection namespace. Both members are nillable, so setting manuId
''' to Nothing makes the serializer write an element marked xsi:nil instead of a number. Reading
''' that element back gives a Nullable with HasValue False, so callers must test HasValue before
''' reading Value or they get an InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorManufacturers2Record
    
    ''' <summary>
    ''' Nullable so that a nil identifier stays distinguishable from a real identifier of 0; a plain
    ''' Long could not hold the nil case.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private manuNameField As String
    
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
End Class

''' <summary>
''' Wraps the manufacturer rows as an array plus an empty flag. The two members are set
''' independently and neither setter touches the other, so code reading a response has to cope with
''' array being Nothing or zero length whatever empty says.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorManufacturers2RecordSeq
    
    ''' <summary>
    ''' The getter returns this same array reference, not a copy, so changing elements of the
    ''' returned array changes this object as well.
    ''' </summary>
    Private arrayField() As MotorManufacturers2Record
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorManufacturers2Record()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean without IsNullable, so it has no nil form; an instance that never sets it holds
    ''' False.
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
''' Result of the manufacturer call: data carries the rows, while status and statusText report the
''' outcome. No meaning for status values is defined in these classes, so read it together with
''' statusText.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorManufacturers2Response
    
    ''' <summary>
    ''' May be Nothing after deserialization when the element arrives nil, so check it before
    ''' reaching into data.array.
    ''' </summary>
    Private dataField As MotorManufacturers2RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As MotorManufacturers2RecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Integer with no nil form; it reads 0 whenever no value was assigned or read into it.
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
''' Input for the manufacturer call. country and lang are nillable strings, so leaving them as
''' Nothing sends a nil element rather than an empty string. provider has no nil form and holds 0 if
''' never assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorManufacturers2Request
    
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Value type, so unlike country and lang it cannot be sent as nil; an unassigned provider is
    ''' 0, not absent.
    ''' </summary>
    Private providerField As Integer
    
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
''' This is one of three request shapes that carry the same flags (axleDetails2, bodyTypes,
''' wheelbases) and the same country, lang and provider fields. Here axleIds is a single Long,
''' whereas AxleByIds2Request uses LongList and AxleByIds2StringListRequest uses StringList. Despite
''' its plural name, this axleIds holds exactly one value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2SingleRequest
    
    Private axleDetails2Field As Boolean
    
    ''' <summary>
    ''' A non-nullable Long, so it cannot be left unset: a request built without assigning it
    ''' carries 0 as the identifier.
    ''' </summary>
    Private axleIdsField As Long
    
    Private bodyTypesField As Boolean
    
    Private countryField As String
    
    Private langField As String
    
    Private providerField As Integer
    
    Private wheelbasesField As Boolean
    
    ''' <summary>
    ''' The three Boolean flags in this class have no nil form and all start False, so a caller has
    ''' to set each one it wants sent as True.
    ''' </summary>
    Public Property axleDetails2() As Boolean
        Get
            Return Me.axleDetails2Field
        End Get
        Set
            Me.axleDetails2Field = value
        End Set
    End Property
    
    Public Property axleIds() As Long
        Get
            Return Me.axleIdsField
        End Get
        Set
            Me.axleIdsField = value
        End Set
    End Property
    
    Public Property bodyTypes() As Boolean
        Get
            Return Me.bodyTypesField
        End Get
        Set
            Me.bodyTypesField = value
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
    
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    Public Property wheelbases() As Boolean
        Get
            Return Me.wheelbasesField
        End Get
        Set
            Me.wheelbasesField = value
        End Set
    End Property
End Class

''' <summary>
''' Same fields and flags as AxleByIds2SingleRequest, with axleIds typed as StringList and marked
''' nillable. Leaving it as Nothing therefore sends a nil element for the identifiers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2StringListRequest
    
    Private axleDetails2Field As Boolean
    
    Private axleIdsField As StringList
    
    Private bodyTypesField As Boolean
    
    Private countryField As String
    
    Private langField As String
    
    Private providerField As Integer
    
    Private wheelbasesField As Boolean
    
    Public Property axleDetails2() As Boolean
        Get
            Return Me.axleDetails2Field
        End Get
        Set
            Me.axleDetails2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleIds() As StringList
        Get
            Return Me.axleIdsField
        End Get
        Set
            Me.axleIdsField = value
        End Set
    End Property
    
    Public Property bodyTypes() As Boolean
        Get
            Return Me.bodyTypesField
        End Get
        Set
            Me.bodyTypesField = value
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
    
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    Public Property wheelbases() As Boolean
        Get
            Return Me.wheelbasesField
        End Get
        Set
            Me.wheelbasesField = value
        End Set
    End Property
End Class

''' <summary>
''' One wheelbase entry for an axle position. All three members are nillable, so a row may carry a
''' position without a wheelbase or a wheelbase without a position id. For example, wheelbase =
''' Nothing reads back with HasValue False and must not be read through Value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleWheelbasesRecord
    
    Private axlePositionIdField As System.Nullable(Of Long)
    
    Private axlePositionNameField As String
    
    ''' <summary>
    ''' Nullable(Of Integer) rather than Integer, so a missing wheelbase stays distinguishable from
    ''' a wheelbase of 0.
    ''' </summary>
    Private wheelbaseField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axlePositionId() As System.Nullable(Of Long)
        Get
            Return Me.axlePositionIdField
        End Get
        Set
            Me.axlePositionIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axlePositionName() As String
        Get
            Return Me.axlePositionNameField
        End Get
        Set
            Me.axlePositionNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelbase() As System.Nullable(Of Integer)
        Get
            Return Me.wheelbaseField
        End Get
        Set
            Me.wheelbaseField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for wheelbase rows, reached through AxleByIds2Record.wheelBases. It follows the
''' same array-plus-empty pattern as the other RecordSeq classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleWheelbasesRecordSeq
    
    Private arrayField() As AxleWheelbasesRecord
    
    Private emptyField As Boolean
    
    ''' <summary>
    ''' Returned by reference like every array property here; assigning a new array through the
    ''' setter replaces the whole sequence.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleWheelbasesRecord()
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
''' Detail row for one axle that mixes nillable text fields with three From/To ranges: axle load,
''' drive height and year of construction. Each end of a range is its own Nullable(Of Integer), so a
''' range can be open on either side. For example, yearOfConstrFrom = 2005 with yearOfConstrTo =
''' Nothing leaves the upper bound open. Neither end is compared with the other on set, so code that
''' uses a range must handle a From above its To.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleDetailsByIdRecord
    
    Private axleBodyTypeField As String
    
    Private axleDescriptionField As String
    
    ''' <summary>
    ''' Nullable here, while AxleByIdsRecord.axleId is a plain Long, so the same identifier can
    ''' arrive as nil in this record but only as a number there.
    ''' </summary>
    Private axleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' First of the three From/To pairs. No range type groups them, so a range is formed only by
    ''' pairing the From and To members by name.
    ''' </summary>
    Private axleLoadFromField As System.Nullable(Of Integer)
    
    Private axleLoadToField As System.Nullable(Of Integer)
    
    Private axleManufacturerField As String
    
    Private axleModelField As String
    
    Private axleStyleField As String
    
    Private axleTypeField As String
    
    Private brakeTypeField As String
    
    Private driveHeightFromField As System.Nullable(Of Integer)
    
    Private driveHeightToField As System.Nullable(Of Integer)
    
    Private hubSystemField As String
    
    Private trackGaugeField As System.Nullable(Of Integer)
    
    Private wheelMountField As String
    
    Private yearOfConstrFromField As System.Nullable(Of Integer)
    
    Private yearOfConstrToField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleBodyType() As String
        Get
            Return Me.axleBodyTypeField
        End Get
        Set
            Me.axleBodyTypeField = value
        End Set
    End Property
    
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
    Public Property axleLoadTo() As System.Nullable(Of Integer)
        Get
            Return Me.axleLoadToField
        End Get
        Set
            Me.axleLoadToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleManufacturer() As String
        Get
            Return Me.axleManufacturerField
        End Get
        Set
            Me.axleManufacturerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleModel() As String
        Get
            Return Me.axleModelField
        End Get
        Set
            Me.axleModelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleStyle() As String
        Get
            Return Me.axleStyleField
        End Get
        Set
            Me.axleStyleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleType() As String
        Get
            Return Me.axleTypeField
        End Get
        Set
            Me.axleTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeType() As String
        Get
            Return Me.brakeTypeField
        End Get
        Set
            Me.brakeTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property driveHeightFrom() As System.Nullable(Of Integer)
        Get
            Return Me.driveHeightFromField
        End Get
        Set
            Me.driveHeightFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property driveHeightTo() As System.Nullable(Of Integer)
        Get
            Return Me.driveHeightToField
        End Get
        Set
            Me.driveHeightToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hubSystem() As String
        Get
            Return Me.hubSystemField
        End Get
        Set
            Me.hubSystemField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property trackGauge() As System.Nullable(Of Integer)
        Get
            Return Me.trackGaugeField
        End Get
        Set
            Me.trackGaugeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelMount() As String
        Get
            Return Me.wheelMountField
        End Get
        Set
            Me.wheelMountField = value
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
''' Holds the detail rows referenced from AxleByIds2Record.axleDetails2, in the same
''' array-plus-empty shape as the other sequences.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleDetailsByIdRecordSeq
    
    ''' <summary>
    ''' Detail rows for one axle record. Being an array, it can hold several rows or none,
    ''' independent of the single axleDetails record in AxleByIds2Record.
    ''' </summary>
    Private arrayField() As AxleDetailsByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleDetailsByIdRecord()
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
''' One result entry of the AxleByIds2 call. It combines a single AxleByIdRecord in axleDetails with
''' three nested sequences (axleDetails2, bodyType and wheelBases). It also carries three Booleans
''' named like the request flags: bodyTypes, details2, and the member mapped to wheelbases. Nothing
''' in this class ties a flag to whether a sequence is filled, so each sequence has to be checked
''' for Nothing on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2Record
    
    ''' <summary>
    ''' Singular AxleByIdRecord, in contrast to the axleDetails2 sequence next to it; both can be
    ''' present in one record.
    ''' </summary>
    Private axleDetailsField As AxleByIdRecord
    
    Private axleDetails2Field As AxleDetailsByIdRecordSeq
    
    Private axleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Singular name, but it holds a sequence of AxleKeyNumbersRecord rows; the Boolean bodyTypes
    ''' below is a separate member bound to its own element.
    ''' </summary>
    Private bodyTypeField As AxleKeyNumbersRecordSeq
    
    Private bodyTypesField As Boolean
    
    Private details2Field As Boolean
    
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so a member named wheelbases would clash with
    ''' wheelBases; the leading underscore on _wheelbases keeps the two apart. wheelBases has no
    ''' ElementName given, so its member name is also the element name matched in the message,
    ''' and renaming it changes which element it binds to.
    ''' </summary>
    Private wheelBasesField As AxleWheelbasesRecordSeq
    
    Private _wheelbasesField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleDetails() As AxleByIdRecord
        Get
            Return Me.axleDetailsField
        End Get
        Set
            Me.axleDetailsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleDetails2() As AxleDetailsByIdRecordSeq
        Get
            Return Me.axleDetails2Field
        End Get
        Set
            Me.axleDetails2Field = value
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
    Public Property bodyType() As AxleKeyNumbersRecordSeq
        Get
            Return Me.bodyTypeField
        End Get
        Set
            Me.bodyTypeField = value
        End Set
    End Property
    
    Public Property bodyTypes() As Boolean
        Get
            Return Me.bodyTypesField
        End Get
        Set
            Me.bodyTypesField = value
        End Set
    End Property
    
    Public Property details2() As Boolean
        Get
            Return Me.details2Field
        End Get
        Set
            Me.details2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelBases() As AxleWheelbasesRecordSeq
        Get
            Return Me.wheelBasesField
        End Get
        Set
            Me.wheelBasesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML element names are case-sensitive, so wheelBases and wheelbases are two distinct elements
    ''' in the message. Only the string in this attribute decides which one this Boolean binds to,
    ''' so the property name can change freely, but the string cannot.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute("wheelbases")>  _
    Public Property _wheelbases() As Boolean
        Get
            Return Me._wheelbasesField
        End Get
        Set
            Me._wheelbasesField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper used by AxleByIds2Record.bodyType, with the same array-plus-empty shape and the
''' two members set independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleKeyNumbersRecordSeq
    
    Private arrayField() As AxleKeyNumbersRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleKeyNumbersRecord()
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
''' Body type row holding a body type name together with a manufacturer id and name, all nillable.
''' manuId and manuName match MotorManufacturers2Record by name and type, but this class is a
''' distinct type in the axlesselection namespace, so the two record types cannot be swapped in a
''' message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleKeyNumbersRecord
    
    Private bodyTypeNameField As String
    
    Private manuIdField As System.Nullable(Of Long)
    
    Private manuNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property bodyTypeName() As String
        Get
            Return Me.bodyTypeNameField
        End Get
        Set
            Me.bodyTypeNameField = value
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
End Class

''' <summary>
''' Top-level sequence returned in AxleByIds2Response.data. Walking a response goes from data to
''' array, then into each record's nested sequences and their arrays, checking for Nothing at every
''' level.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2RecordSeq
    
    ''' <summary>
    ''' Each element is a full AxleByIds2Record with its own nested sequences, so one response can
    ''' hold several levels of arrays.
    ''' </summary>
    Private arrayField() As AxleByIds2Record
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleByIds2Record()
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
''' Same status, statusText and data layout as MotorManufacturers2Response, with data typed as
''' AxleByIds2RecordSeq.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2Response
    
    Private dataField As AxleByIds2RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleByIds2RecordSeq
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
''' List form of the AxleByIds2 request, where axleIds is a nillable LongList. The flags and
''' country, lang and provider match AxleByIds2SingleRequest field for field, so code filling one
''' shape can copy every field except axleIds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIds2Request
    
    Private axleDetails2Field As Boolean
    
    Private axleIdsField As LongList
    
    Private bodyTypesField As Boolean
    
    Private countryField As String
    
    Private langField As String
    
    Private providerField As Integer
    
    Private wheelbasesField As Boolean
    
    Public Property axleDetails2() As Boolean
        Get
            Return Me.axleDetails2Field
        End Get
        Set
            Me.axleDetails2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleIds() As LongList
        Get
            Return Me.axleIdsField
        End Get
        Set
            Me.axleIdsField = value
        End Set
    End Property
    
    Public Property bodyTypes() As Boolean
        Get
            Return Me.bodyTypesField
        End Get
        Set
            Me.bodyTypesField = value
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
    
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    Public Property wheelbases() As Boolean
        Get
            Return Me.wheelbasesField
        End Get
        Set
            Me.wheelbasesField = value
        End Set
    End Property
End Class

''' <summary>
''' Request for the simpler AxleByIds call, with identifiers as a StringList. It has no
''' axleDetails2, bodyTypes or wheelbases flags, in line with AxleByIdsRecord, which holds only
''' axleDetails and axleId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdsStringListRequest
    
    ''' <summary>
    ''' Nillable, so Nothing here sends a nil list; no member of this class checks that at least one
    ''' identifier was supplied.
    ''' </summary>
    Private axleIdsField As StringList
    
    Private countryField As String
    
    Private langField As String
    
    Private providerField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleIds() As StringList
        Get
            Return Me.axleIdsField
        End Get
        Set
            Me.axleIdsField = value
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
''' Result row of the AxleByIds call. Unlike AxleByIds2Record, axleId here is a plain Long without
''' IsNullable, so it has no nil form and holds 0 unless a value is read into it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdsRecord
    
    Private axleDetailsField As AxleByIdRecord
    
    Private axleIdField As Long
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleDetails() As AxleByIdRecord
        Get
            Return Me.axleDetailsField
        End Get
        Set
            Me.axleDetailsField = value
        End Set
    End Property
    
    Public Property axleId() As Long
        Get
            Return Me.axleIdField
        End Get
        Set
            Me.axleIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Array-plus-empty wrapper for AxleByIdsRecord rows, returned as AxleByIdsResponse.data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdsRecordSeq
    
    ''' <summary>
    ''' Returned by reference through the array property, like the other sequence arrays in this
    ''' file.
    ''' </summary>
    Private arrayField() As AxleByIdsRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleByIdsRecord()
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
''' Response of the AxleByIds call, with the same status, statusText and data layout as the other
''' responses here; data can still be Nothing even when status is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdsResponse
    
    Private dataField As AxleByIdsRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleByIdsRecordSeq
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
''' LongList form of the AxleByIds request. It differs from AxleByIdsStringListRequest only in the
''' type of axleIds, so both can be filled from the same country, lang and provider values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdsRequest
    
    Private axleIdsField As LongList
    
    Private countryField As String
    
    Private langField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' Nillable, so leaving axleIds as Nothing sends a nil element instead of an empty list.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleIds() As LongList
        Get
            Return Me.axleIdsField
        End Get
        Set
            Me.axleIdsField = value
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
''' Single-member record holding only a nillable axle id. A row with axleId = Nothing still counts
''' as an element of the enclosing array, so the number of rows can exceed the number of usable ids.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByKeyNumberRecord
    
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
''' Wrapper for AxleIdByKeyNumberRecord rows in the same array-plus-empty pattern: array is returned
''' by reference, and empty is a separate flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByKeyNumberRecordSeq
    
    Private arrayField() As AxleIdByKeyNumberRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleIdByKeyNumberRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of array and False by default, so an empty array with empty still False, or the
    ''' reverse, is representable.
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
