' Defines SOAP-encoded data classes that XmlSerializer maps to and from message bodies. Request
' classes hold the input values of a call. Each response class wraps an integer status, a status
' text and a data object, and that data object pairs an array of record objects with a separate
' empty flag, so results are read as response, then data, then array, then record. Every class is
' a property bag with no logic: state lives only in private backing fields and no property depends
' on another, so properties can be set in any order. Option Strict Off lets implicit narrowing
' conversions, such as Nullable(Of Long) to Long, compile here and fail only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class AxisConfigurationsRecordSeq

    ''' <summary>
    ''' Holds the records of one result. It stays Nothing until the serializer or a caller assigns
    ''' an array. Because arrays are reference types, the getter hands out this same array, so
    ''' changing an element through the property changes this object.
    ''' </summary>
    Private arrayField() As AxisConfigurationsRecord

    ''' <summary>
    ''' Kept apart from arrayField and never derived from it. Nothing here sets it when the array is
    ''' empty or clears it when records arrive, so readers should check both the flag and the array,
    ''' including for Nothing, before indexing.
    ''' </summary>
    Private emptyField As Boolean

    ''' <summary>
    ''' With IsNullable true, a Nothing array is written as an explicit null element carrying the
    ''' xsi null marker instead of being left out of the message.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxisConfigurationsRecord()
        Get
            ' Returns the stored reference without copying, so two reads give the same array
            ' instance.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean value type with no nullable attribute, so it is always serialized and reads False
    ''' when never assigned.
    ''' </summary>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            ' Assigning here changes only the flag; the array is untouched.
            Me.emptyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class AxisConfigurationsResponse

    ''' <summary>
    ''' The start of the result chain. Read data, then data.array, then each record. Any link can be
    ''' Nothing, so each step needs its own check.
    ''' </summary>
    Private dataField As AxisConfigurationsRecordSeq

    ''' <summary>
    ''' A plain Integer, so an unset status is 0 and looks the same as a status of 0 read from a
    ''' message. No value is given any meaning in this file.
    ''' </summary>
    Private statusField As Integer

    ''' <summary>
    ''' Text that goes with status. It may be Nothing, which the attribute on the property writes as
    ''' a null element.
    ''' </summary>
    Private statusTextField As String

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxisConfigurationsRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            ' Stores the reference as given; a sequence shared between two responses is changed
            ' through either one.
            Me.dataField = value
        End Set
    End Property

    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            ' No range check: any Integer, negative values included, is stored and serialized
            ' unchanged.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class AxisConfigurationsRequest

    ''' <summary>
    ''' A language string. Nothing is accepted and is sent as an explicit null element rather than
    ''' as an empty string.
    ''' </summary>
    Private langField As String

    ''' <summary>
    ''' An Integer defaulting to 0, so a request built without setting it still sends provider 0
    ''' rather than omitting the element.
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
            ' No validation: the value is stored as given and written unchanged when the request
            ' is serialized.
            Me.providerField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleModels3Record

    ''' <summary>
    ''' Nullable(Of Long) lets an identifier that is nil in the message read back as Nothing, with
    ''' HasValue False, rather than as 0. Read it through HasValue or GetValueOrDefault.
    ''' </summary>
    Private modelIdField As System.Nullable(Of Long)

    Private modelnameField As String

    ''' <summary>
    ''' The two year bounds are independent nullable values. Nothing checks that From is not after
    ''' To, and either one may be missing, for example From 1998 with To Nothing.
    ''' </summary>
    Private yearOfConstrFromField As System.Nullable(Of Integer)

    Private yearOfConstrToField As System.Nullable(Of Integer)

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId() As System.Nullable(Of Long)
        Get
            Return Me.modelIdField
        End Get
        Set
            ' The setter does not relate this value to the year fields or to any other record, so
            ' duplicate identifiers inside one array are kept as they are.
            Me.modelIdField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelname() As String
        Get
            Return Me.modelnameField
        End Get
        Set
            Me.modelnameField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing round-trips as a null element. A value of 0 is different: it is written as the
    ''' number 0.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleModels3RecordSeq

    ''' <summary>
    ''' Same shape as the axis sequence but typed to VehicleModels3Record. The empty flag beside it
    ''' is likewise set on its own.
    ''' </summary>
    Private arrayField() As VehicleModels3Record

    Private emptyField As Boolean

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleModels3Record()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Replacing the array does not update emptyField, so a caller filling this object by
            ' hand sets both.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleModels3Response

    ''' <summary>
    ''' Typed to VehicleModels3RecordSeq, so it cannot hold a VehicleModels2 sequence, even though
    ''' the record fields match one for one.
    ''' </summary>
    Private dataField As VehicleModels3RecordSeq

    ''' <summary>
    ''' Defaults to 0 like the other status fields; it is read apart from data, so a response may
    ''' carry a status with data Nothing.
    ''' </summary>
    Private statusField As Integer

    Private statusTextField As String

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleModels3RecordSeq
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleModels3Request

    ''' <summary>
    ''' carType is a String here, unlike the Integer carType of VehicleModels2Request. A Nothing
    ''' value is sent as a null element, while the Integer form always sends a number, 0 when unset.
    ''' </summary>
    Private carTypeField As String

    ''' <summary>
    ''' A free-form string passed through unparsed. Any list format inside it is not checked here.
    ''' </summary>
    Private countriesCarSelectionField As String

    ''' <summary>
    ''' Both Boolean flags default to False and are always written, so leaving them unset sends
    ''' False explicitly rather than leaving the choice to the receiver.
    ''' </summary>
    Private countryGroupFlagField As Boolean

    Private evalFavorField As Boolean

    ''' <summary>
    ''' Nullable(Of Integer) lets the caller leave the list unset: Nothing goes out as a null
    ''' element, while 0 is sent as the value 0.
    ''' </summary>
    Private favouredListField As System.Nullable(Of Integer)

    Private langField As String

    ''' <summary>
    ''' A non-nullable Long, unlike the nullable manuId of the manufacturer records. With Option
    ''' Strict Off, assigning a record's manuId directly compiles but throws
    ''' InvalidOperationException at run time when that value is Nothing. Use GetValueOrDefault or
    ''' check HasValue first.
    ''' </summary>
    Private manuIdField As Long

    ''' <summary>
    ''' Unset, this sends 0, as in the other request classes.
    ''' </summary>
    Private providerField As Integer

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

    Public Property evalFavor() As Boolean
        Get
            Return Me.evalFavorField
        End Get
        Set
            Me.evalFavorField = value
        End Set
    End Property

    ''' <summary>
    ''' The nullable attribute marks the element as one the receiver may see as nil; the field alone
    ''' already allows Nothing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property favouredList() As System.Nullable(Of Integer)
        Get
            Return Me.favouredListField
        End Get
        Set
            Me.favouredListField = value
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
            ' Stored without range checks; negative identifiers are serialized as given.
            Me.manuIdField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleModels2Record

    ''' <summary>
    ''' Mirrors VehicleModels3Record field for field, but the two are distinct types with no
    ''' conversion between them, so moving data across means copying all four properties.
    ''' </summary>
    Private modelIdField As System.Nullable(Of Long)

    Private modelnameField As String

    ''' <summary>
    ''' As in the other model record, the start and end years are unrelated nullable values with no
    ''' ordering rule.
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

    ''' <summary>
    ''' Model names may be Nothing; code that displays them needs its own fallback.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelname() As String
        Get
            Return Me.modelnameField
        End Get
        Set
            Me.modelnameField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleModels2RecordSeq

    ''' <summary>
    ''' Array and empty flag for the second model record type; array reference semantics and the
    ''' independent flag work as in the other sequences.
    ''' </summary>
    Private arrayField() As VehicleModels2Record

    Private emptyField As Boolean

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleModels2Record()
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleModels2Response

    ''' <summary>
    ''' Response wrapper typed to VehicleModels2RecordSeq; apart from that type it matches
    ''' VehicleModels3Response.
    ''' </summary>
    Private dataField As VehicleModels2RecordSeq

    Private statusField As Integer

    ''' <summary>
    ''' May be Nothing even when status is set, since nothing here ties the two together.
    ''' </summary>
    Private statusTextField As String

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleModels2RecordSeq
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleModels2Request

    ''' <summary>
    ''' An Integer carType. Left unset it is sent as 0, whereas the String carType of the version 3
    ''' requests can be sent as null.
    ''' </summary>
    Private carTypeField As Integer

    Private countriesCarSelectionField As String

    Private countryGroupFlagField As Boolean

    Private evalFavorField As Boolean

    ''' <summary>
    ''' Same nullable list selector as in the version 3 request: Nothing and 0 produce different
    ''' messages.
    ''' </summary>
    Private favouredListField As System.Nullable(Of Integer)

    Private langField As String

    Private manuIdField As Long

    Private providerField As Integer

    ''' <summary>
    ''' A value type with no nullable attribute, so every serialized request contains a carType
    ''' element.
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

    Public Property evalFavor() As Boolean
        Get
            Return Me.evalFavorField
        End Get
        Set
            Me.evalFavorField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property favouredList() As System.Nullable(Of Integer)
        Get
            Return Me.favouredListField
        End Get
        Set
            Me.favouredListField = value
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
    ''' A Long with no nullable form; a request that never sets it asks with manuId 0.
    ''' </summary>
    Public Property manuId() As Long
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleManufacturers3Record

    ''' <summary>
    ''' The manufacturer identifier is nullable in results. Feeding it into a request manuId, which
    ''' is a plain Long, needs an explicit HasValue check to avoid a run-time exception.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)

    ''' <summary>
    ''' The display name is separate from the identifier; the setters do not check that they match,
    ''' so one may be set while the other is Nothing.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleManufacturers3RecordSeq

    ''' <summary>
    ''' Sequence for version 3 manufacturer records; the flag and array are set independently, as
    ''' elsewhere.
    ''' </summary>
    Private arrayField() As VehicleManufacturers3Record

    Private emptyField As Boolean

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleManufacturers3Record()
        Get
            ' The same shared array reference is returned on every read, so sorting it in place
            ' reorders this object's contents too.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleManufacturers3Response

    ''' <summary>
    ''' Response wrapper for manufacturer records; reach a name through data, array, element, then
    ''' manuName, checking each for Nothing.
    ''' </summary>
    Private dataField As VehicleManufacturers3RecordSeq

    Private statusField As Integer

    Private statusTextField As String

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleManufacturers3RecordSeq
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleManufacturers3Request

    ''' <summary>
    ''' Carries the same filter fields as VehicleModels3Request except manuId, which this request
    ''' has no field for.
    ''' </summary>
    Private carTypeField As String

    Private countriesCarSelectionField As String

    Private countryGroupFlagField As Boolean

    Private evalFavorField As Boolean

    ''' <summary>
    ''' Nullable list selector; Nothing and 0 are sent differently.
    ''' </summary>
    Private favouredListField As System.Nullable(Of Integer)

    Private langField As String

    ''' <summary>
    ''' Defaults to 0 when never set.
    ''' </summary>
    Private providerField As Integer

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

    Public Property evalFavor() As Boolean
        Get
            Return Me.evalFavorField
        End Get
        Set
            Me.evalFavorField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property favouredList() As System.Nullable(Of Integer)
        Get
            Return Me.favouredListField
        End Get
        Set
            Me.favouredListField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleManufacturers2Record

    ''' <summary>
    ''' Same two fields as VehicleManufacturers3Record, kept as a separate type, so values are
    ''' copied across property by property.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleManufacturers2RecordSeq

    ''' <summary>
    ''' Sequence for version 2 manufacturer records; an empty flag of False does not guarantee a
    ''' non-Nothing array.
    ''' </summary>
    Private arrayField() As VehicleManufacturers2Record

    Private emptyField As Boolean

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleManufacturers2Record()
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleManufacturers2Response

    ''' <summary>
    ''' Response typed to VehicleManufacturers2RecordSeq; the status and text are read independently
    ''' of data.
    ''' </summary>
    Private dataField As VehicleManufacturers2RecordSeq

    Private statusField As Integer

    Private statusTextField As String

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleManufacturers2RecordSeq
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleManufacturers2Request

    ''' <summary>
    ''' Integer carType, as in VehicleModels2Request: an unset value sends 0 instead of a null
    ''' element.
    ''' </summary>
    Private carTypeField As Integer

    Private countriesCarSelectionField As String

    Private countryGroupFlagField As Boolean

    ''' <summary>
    ''' Defaults to False and is always serialized.
    ''' </summary>
    Private evalFavorField As Boolean

    Private favouredListField As System.Nullable(Of Integer)

    Private langField As String

    Private providerField As Integer

    ''' <summary>
    ''' Always written because Integer has no nullable attribute here.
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

    Public Property evalFavor() As Boolean
        Get
            Return Me.evalFavorField
        End Get
        Set
            Me.evalFavorField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property favouredList() As System.Nullable(Of Integer)
        Get
            Return Me.favouredListField
        End Get
        Set
            Me.favouredListField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class ManufacturerInfosById2Record

    ''' <summary>
    ''' Sixteen of the eighteen fields are strings, each nullable on the wire. addressType is a
    ''' Nullable Long and wwwURL a string. This class and the three after it use a different SOAP
    ''' type namespace from the earlier classes, so their encoded type names are qualified
    ''' differently.
    ''' </summary>
    Private addressLine1Field As String

    Private addressLine2Field As String

    Private addressLine3Field As String

    Private addressLine4Field As String

    Private addressLine5Field As String

    Private addressLine6Field As String

    Private addressNameField As String

    ''' <summary>
    ''' The only numeric field in the record. It reads Nothing when the element is nil; no meaning
    ''' is given to its values here.
    ''' </summary>
    Private addressTypeField As System.Nullable(Of Long)

    ''' <summary>
    ''' A plain string with no format check; it is stored and written exactly as received.
    ''' </summary>
    Private countryField As String

    Private description1Field As String

    Private description2Field As String

    Private description3Field As String

    ''' <summary>
    ''' Contact strings such as email, fax, phone and the web address are not parsed or validated,
    ''' so malformed values pass through unchanged.
    ''' </summary>
    Private emailField As String

    Private faxField As String

    ''' <summary>
    ''' Held as a String rather than a number, so leading zeros or non-digit characters in the value
    ''' survive unchanged.
    ''' </summary>
    Private logoDocIdField As String

    ''' <summary>
    ''' Name and the address fields are independent: any subset may be Nothing in a given record.
    ''' </summary>
    Private nameField As String

    Private phoneField As String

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
    Public Property addressLine3() As String
        Get
            Return Me.addressLine3Field
        End Get
        Set
            Me.addressLine3Field = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property addressLine4() As String
        Get
            Return Me.addressLine4Field
        End Get
        Set
            Me.addressLine4Field = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property addressLine5() As String
        Get
            Return Me.addressLine5Field
        End Get
        Set
            Me.addressLine5Field = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property addressLine6() As String
        Get
            Return Me.addressLine6Field
        End Get
        Set
            Me.addressLine6Field = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property addressName() As String
        Get
            Return Me.addressNameField
        End Get
        Set
            Me.addressNameField = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property addressType() As System.Nullable(Of Long)
        Get
            Return Me.addressTypeField
        End Get
        Set
            Me.addressTypeField = value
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
    Public Property description1() As String
        Get
            Return Me.description1Field
        End Get
        Set
            Me.description1Field = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property description2() As String
        Get
            Return Me.description2Field
        End Get
        Set
            Me.description2Field = value
        End Set
    End Property

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property description3() As String
        Get
            Return Me.description3Field
        End Get
        Set
            Me.description3Field = value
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
    Public Property logoDocId() As String
        Get
            Return Me.logoDocIdField
        End Get
        Set
            Me.logoDocIdField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class ManufacturerInfosById2RecordSeq

    ''' <summary>
    ''' Sequence for the manufacturer detail records; the same rules for the flag and array apply as
    ''' in the other sequences.
    ''' </summary>
    Private arrayField() As ManufacturerInfosById2Record

    Private emptyField As Boolean

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ManufacturerInfosById2Record()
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class ManufacturerInfosById2Response

    ''' <summary>
    ''' The response wrapper for detail records; a reader goes through data and array to each
    ''' record, checking for Nothing at each step.
    ''' </summary>
    Private dataField As ManufacturerInfosById2RecordSeq

    ''' <summary>
    ''' Defaults to 0 when the element is absent.
    ''' </summary>
    Private statusField As Integer

    Private statusTextField As String

    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ManufacturerInfosById2RecordSeq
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class ManufacturerInfosById2Request

    ''' <summary>
    ''' A non-nullable Long, so a request built without setting brandNo sends 0.
    ''' </summary>
    Private brandNoField As Long

    ''' <summary>
    ''' The country filter for this request is a nullable string; Nothing is sent as a null element,
    ''' not as an empty string.
    ''' </summary>
    Private countryField As String

    ''' <summary>
    ''' The language string; like country it may be Nothing, and no format is enforced.
    ''' </summary>
    Private langField As String

    ''' <summary>
    ''' The provider number, defaulting to 0 and always written into the request.
    ''' </summary>
    Private providerField As Integer

    Public Property brandNo() As Long
        Get
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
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
