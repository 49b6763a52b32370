' Defines plain data classes that the XML serializer maps to and from SOAP-encoded messages.
' Request classes carry lookup criteria out to the service. Results come back as a Response whose
' data property holds a RecordSeq, which holds an array of Record objects, next to a status code
' and status text. Every class is a set of private fields behind get/set properties with no
' validation, no shared state and no required call order, so any mix of values, including Nothing,
' can be set and sent. Members marked IsNullable write Nothing as an explicit nil element, while
' plain Integer, Long and Boolean members are always written with their current value, which is
' zero or False when never set.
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
Partial Public Class VehicleSimplifiedSelection4Record
    
    ''' <summary>
    ''' Details part of the record, typed as VehicleSimplifiedSelectionRecord.
    ''' VehicleSimplifiedSelection3Record types the same property as
    ''' VehicleSimplifiedSelection2Record, so code that handles both record kinds cannot share one
    ''' carDetails type.
    ''' </summary>
    Private carDetailsField As VehicleSimplifiedSelectionRecord
    
    ''' <summary>
    ''' Nested motor-code sequence for this record. It stays Nothing until it is set or
    ''' deserialized, so callers must test it before reaching into its array.
    ''' </summary>
    Private motorCodesField As MotorCodesByCarIdRecordSeq
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carDetails() As VehicleSimplifiedSelectionRecord
        Get
            ' Returns the stored reference itself rather than a copy, so changes made through the
            ' returned object are seen by this record and are serialized with it.
            Return Me.carDetailsField
        End Get
        Set
            ' Nothing is accepted here. Because the property is marked IsNullable, a Nothing value
            ' goes out as a nil element instead of being dropped from the message.
            Me.carDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCodes() As MotorCodesByCarIdRecordSeq
        Get
            Return Me.motorCodesField
        End Get
        Set
            ' Replacing the sequence detaches the old one from this record. Code that still holds
            ' the old object keeps a separate instance.
            Me.motorCodesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleSimplifiedSelection4RecordSeq
    
    ''' <summary>
    ''' Backing array of records. The getter and setter pass the same array object through, so a
    ''' caller that keeps a reference can change elements that this sequence serializes later.
    ''' </summary>
    Private arrayField() As VehicleSimplifiedSelection4Record
    
    ''' <summary>
    ''' Kept separately from the array, and neither setter derives one from the other. A sequence
    ''' can therefore hold empty = True with a filled array, or False with Nothing, so check the
    ''' array itself before indexing.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleSimplifiedSelection4Record()
        Get
            ' Nothing on a fresh or unfilled sequence. For example, data.array.Length then throws
            ' NullReferenceException, so guard with IsNot Nothing first.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' False on a new instance. Because a Boolean has no IsNullable marking, it is
            ' serialized with its current value even if nobody set it.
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
Partial Public Class VehicleSimplifiedSelection4Response
    
    ''' <summary>
    ''' Second level of the result path: response.data.array(i).carDetails reaches one record's
    ''' details, and each step can be Nothing.
    ''' </summary>
    Private dataField As VehicleSimplifiedSelection4RecordSeq
    
    ''' <summary>
    ''' Status as a plain Integer. When the incoming message leaves it out, it reads 0, so a 0 here
    ''' cannot be told apart from an absent value.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Text that goes with status. It is nullable, so it may be Nothing even when status is set.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleSimplifiedSelection4RecordSeq
        Get
            ' Callers must test for Nothing before reading data.array, because a response can
            ' carry a status without any data.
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
Partial Public Class VehicleSimplifiedSelectionRequest
    
    ''' <summary>
    ''' A nullable String here, whereas VehicleSimplifiedSelection2Request declares carType as
    ''' Integer. Copying between the two relies on implicit conversion under Option Strict Off, and
    ''' text such as "abc" then throws InvalidCastException at run time.
    ''' </summary>
    Private carTypeField As String
    
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' A Boolean with no nil form, so False is sent even when the caller never set it.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    Private countryUserSettingField As String
    
    ''' <summary>
    ''' An Integer sent as 0 unless set. The class adds no range check, so negative numbers pass
    ''' through unchanged.
    ''' </summary>
    Private favouredListField As Integer
    
    Private langField As String
    
    Private linkedField As Boolean
    
    ''' <summary>
    ''' There is no constructor and no check, so a request sent without setting this carries 0
    ''' rather than failing on the client side.
    ''' </summary>
    Private manuIdField As Long
    
    ''' <summary>
    ''' Like manuId, this is a non-nullable Long that defaults to 0 when left unset.
    ''' </summary>
    Private modIdField As Long
    
    ''' <summary>
    ''' Under Option Strict Off, assigning a Long such as 3000000000 compiles but throws
    ''' OverflowException at run time, because it exceeds Integer.MaxValue (2147483647).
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
            ' The string is passed through as given. The class does no parsing or splitting of its
            ' contents.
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
    Public Property favouredList() As Integer
        Get
            Return Me.favouredListField
        End Get
        Set
            Me.favouredListField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            ' A nullable String: Nothing is sent as a nil element rather than leaving the element
            ' out.
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property linked() As Boolean
        Get
            Return Me.linkedField
        End Get
        Set
            ' A plain Boolean here, while the record classes hold linked as Nullable(Of Integer).
            ' Values with the same name therefore do not copy across directly.
            Me.linkedField = value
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
    Public Property modId() As Long
        Get
            Return Me.modIdField
        End Get
        Set
            Me.modIdField = value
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
Partial Public Class VehicleSimplifiedSelection3Record
    
    ''' <summary>
    ''' Unlike VehicleSimplifiedSelection4Record, the details here use
    ''' VehicleSimplifiedSelection2Record, the eleven-field class defined further down in this file.
    ''' </summary>
    Private carDetailsField As VehicleSimplifiedSelection2Record
    
    ''' <summary>
    ''' Same motor-code sequence type as in VehicleSimplifiedSelection4Record, so code that reads
    ''' motor codes can be shared between the two record kinds.
    ''' </summary>
    Private motorCodesField As MotorCodesByCarIdRecordSeq
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carDetails() As VehicleSimplifiedSelection2Record
        Get
            Return Me.carDetailsField
        End Get
        Set
            Me.carDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCodes() As MotorCodesByCarIdRecordSeq
        Get
            Return Me.motorCodesField
        End Get
        Set
            Me.motorCodesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleSimplifiedSelection2Record
    
    ''' <summary>
    ''' Nullable(Of Long). Reading carId.Value while it is Nothing throws InvalidOperationException,
    ''' so use HasValue or GetValueOrDefault, which returns 0.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    Private carNameField As String
    
    ''' <summary>
    ''' Either Nothing or a number. A value of 1598 is written as an int element, and Nothing is
    ''' written as nil.
    ''' </summary>
    Private cylinderCapacityField As System.Nullable(Of Integer)
    
    Private firstCountryField As String
    
    ''' <summary>
    ''' Nullable(Of Integer), while the request classes use a Boolean of the same name. If a Boolean
    ''' is converted, CInt(True) yields -1 in Visual Basic, not 1.
    ''' </summary>
    Private linkedField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Lower end of a pair with powerHpTo. The two are set independently and nothing checks that
    ''' From is not above To; for example, From 75 with To Nothing is accepted.
    ''' </summary>
    Private powerHpFromField As System.Nullable(Of Integer)
    
    Private powerHpToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This kW pair is stored apart from the hp pair above, and no code here keeps the two
    ''' consistent with each other.
    ''' </summary>
    Private powerKwFromField As System.Nullable(Of Integer)
    
    Private powerKwToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Range start held apart from yearOfConstrTo. Either end may be Nothing, so callers must
    ''' handle an open-ended range.
    ''' </summary>
    Private yearOfConstrFromField As System.Nullable(Of Integer)
    
    Private yearOfConstrToField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            ' In Visual Basic, a comparison such as rec.carId = 5 yields Nothing when carId is
            ' Nothing, and an If treats that as False.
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
            ' May be Nothing. Calling string methods on it without a check throws
            ' NullReferenceException.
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
            ' Returns the Nullable as stored. Callers comparing it with a Boolean must convert
            ' explicitly to avoid the -1 result of CInt(True).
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
            ' Upper end of the year range. Like the lower end, it can be Nothing independently of
            ' yearOfConstrFrom.
            Return Me.yearOfConstrToField
        End Get
        Set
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
Partial Public Class VehicleSimplifiedSelection3RecordSeq
    
    ''' <summary>
    ''' Array of VehicleSimplifiedSelection3Record passed by reference, with the same get/set
    ''' behaviour as the other sequence classes in this file.
    ''' </summary>
    Private arrayField() As VehicleSimplifiedSelection3Record
    
    ''' <summary>
    ''' Not tied to the array contents. Treat it as a separate value reported in the message, not a
    ''' computed length check.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleSimplifiedSelection3Record()
        Get
            ' Nothing until filled, so iterating with For Each over this value throws
            ' NullReferenceException unless it is guarded first.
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
Partial Public Class VehicleSimplifiedSelection3Response
    
    ''' <summary>
    ''' Entry point to the results: data, then array, then carDetails and motorCodes on each
    ''' VehicleSimplifiedSelection3Record.
    ''' </summary>
    Private dataField As VehicleSimplifiedSelection3RecordSeq
    
    ''' <summary>
    ''' Defaults to 0 on a new or partly filled response, because a plain Integer has no nil form.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleSimplifiedSelection3RecordSeq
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
            ' Nullable text. A response may carry a status code with Nothing here.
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
Partial Public Class VehicleSimplifiedSelection2RecordSeq
    
    ''' <summary>
    ''' Holds VehicleSimplifiedSelection2Record items directly, with no motor-code wrapper, unlike
    ''' the 3 and 4 sequences.
    ''' </summary>
    Private arrayField() As VehicleSimplifiedSelection2Record
    
    ''' <summary>
    ''' Serialized with its current value whether or not the array is Nothing. The two can disagree.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleSimplifiedSelection2Record()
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
Partial Public Class VehicleSimplifiedSelection2Response
    
    ''' <summary>
    ''' Results of this response kind are reached as data.array(i), each a
    ''' VehicleSimplifiedSelection2Record with nullable fields.
    ''' </summary>
    Private dataField As VehicleSimplifiedSelection2RecordSeq
    
    ''' <summary>
    ''' 0 when unset, as with the other status fields in this file.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleSimplifiedSelection2RecordSeq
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
Partial Public Class VehicleSimplifiedSelection2Request
    
    ''' <summary>
    ''' A plain Integer with no IsNullable marking, so an unset carType is sent as 0 instead of
    ''' being omitted. This differs from VehicleSimplifiedSelectionRequest, where carType is a
    ''' nullable String.
    ''' </summary>
    Private carTypeField As Integer
    
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' False by default and always written, so the receiver cannot tell "not set" from an explicit
    ''' False.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    Private countryUserSettingField As String
    
    Private favouredListField As Integer
    
    Private langField As String
    
    ''' <summary>
    ''' A Boolean that is always serialized. Setting it from an Integer under Option Strict Off
    ''' turns any nonzero value into True.
    ''' </summary>
    Private linkedField As Boolean
    
    ''' <summary>
    ''' Non-nullable Long, 0 when unset. There is no constructor to require it.
    ''' </summary>
    Private manuIdField As Long
    
    Private modIdField As Long
    
    ''' <summary>
    ''' Implicit narrowing from Long is allowed by Option Strict Off. It throws OverflowException
    ''' for values beyond the Integer range.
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
    Public Property countryUserSetting() As String
        Get
            Return Me.countryUserSettingField
        End Get
        Set
            Me.countryUserSettingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property favouredList() As Integer
        Get
            Return Me.favouredListField
        End Get
        Set
            Me.favouredListField = value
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
    Public Property linked() As Boolean
        Get
            Return Me.linkedField
        End Get
        Set
            Me.linkedField = value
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
    Public Property modId() As Long
        Get
            Return Me.modIdField
        End Get
        Set
            Me.modIdField = value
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
Partial Public Class VehicleIdsByCarTypeManuIdModelIdCriteria3Record
    
    ''' <summary>
    ''' Same three fields as VehicleIdsByCarTypeManuIdModelIdCriteria2Record but a distinct type, so
    ''' instances cannot be assigned across and must be copied field by field.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    Private carNameField As String
    
    Private firstCountryField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            ' Use HasValue before Value, because the record may come back without an id.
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
Partial Public Class VehicleIdsByCarTypeManuIdModelIdCriteria3RecordSeq
    
    ''' <summary>
    ''' Array of Criteria3 records, shared by reference between this object and any caller that
    ''' keeps the returned array.
    ''' </summary>
    Private arrayField() As VehicleIdsByCarTypeManuIdModelIdCriteria3Record
    
    ''' <summary>
    ''' A separate Boolean that is not computed from arrayField. Both must be set by whoever fills
    ''' the sequence.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByCarTypeManuIdModelIdCriteria3Record()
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
Partial Public Class VehicleIdsByCarTypeManuIdModelIdCriteria3Response
    
    ''' <summary>
    ''' Path to the results: data.array(i), each holding carId, carName and firstCountry.
    ''' </summary>
    Private dataField As VehicleIdsByCarTypeManuIdModelIdCriteria3RecordSeq
    
    ''' <summary>
    ''' Reads 0 when not supplied, so it can be confused with a real status of 0.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByCarTypeManuIdModelIdCriteria3RecordSeq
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
Partial Public Class VehicleIdsByCarTypeManuIdModelIdCriteria3Request
    
    ''' <summary>
    ''' Optional filter. Nothing is written as nil, so the receiver sees an explicit absent value
    ''' rather than a missing element.
    ''' </summary>
    Private axisConfigurationIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' A nullable String, matching VehicleSimplifiedSelectionRequest rather than the Integer
    ''' carType of VehicleSimplifiedSelection2Request.
    ''' </summary>
    Private carTypeField As String
    
    ''' <summary>
    ''' Optional id filter. A value of 0 is sent as 0, which differs from Nothing on the wire.
    ''' </summary>
    Private constructionTypeIdField As System.Nullable(Of Long)
    
    Private countriesCarSelectionField As String
    
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' Lower bound paired with cylinderCapacityTo. Neither bound is checked against the other, so
    ''' From 2000 with To 1000 is accepted as given.
    ''' </summary>
    Private cylinderCapacityFromField As System.Nullable(Of Integer)
    
    Private cylinderCapacityToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Optional Long filter, with the same nil behaviour as the other nullable ids in this class.
    ''' </summary>
    Private fuelTypeIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    ''' <summary>
    ''' Unlike most filters in this class, this is a non-nullable Long. It is sent as 0 when the
    ''' caller never sets it.
    ''' </summary>
    Private manuIdField As Long
    
    ''' <summary>
    ''' Also non-nullable, so it shares manuId's default of 0 when left unset.
    ''' </summary>
    Private modIdField As Long
    
    ''' <summary>
    ''' Lower bound of a power range whose unit flag is powerHpType. The class does not tie the
    ''' three values together, so any of them may be Nothing on its own.
    ''' </summary>
    Private powerFromField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nullable(Of Boolean), so it has three states: True, False or Nothing. A Nothing value is
    ''' sent as nil rather than as False.
    ''' </summary>
    Private powerHpTypeField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Upper bound of the power range. Like powerFrom, it is independent and may be Nothing.
    ''' </summary>
    Private powerToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Non-nullable Integer, 0 if unset. Assigning a wider number throws OverflowException at run
    ''' time under Option Strict Off.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Lower end of a tonnage range paired with tonnageTo. Either end may be left as Nothing.
    ''' </summary>
    Private tonnageFromField As System.Nullable(Of Integer)
    
    Private tonnageToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' A single nullable year, not a from/to pair as in VehicleSimplifiedSelection2Record. One
    ''' value such as 2005 is all this request can carry.
    ''' </summary>
    Private yearOfConstructionField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfigurationId() As System.Nullable(Of Long)
        Get
            Return Me.axisConfigurationIdField
        End Get
        Set
            Me.axisConfigurationIdField = value
        End Set
    End Property
    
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
    Public Property constructionTypeId() As System.Nullable(Of Long)
        Get
            Return Me.constructionTypeIdField
        End Get
        Set
            Me.constructionTypeIdField = value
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
    Public Property cylinderCapacityFrom() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityFromField
        End Get
        Set
            Me.cylinderCapacityFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityTo() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityToField
        End Get
        Set
            Me.cylinderCapacityToField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId() As System.Nullable(Of Long)
        Get
            Return Me.fuelTypeIdField
        End Get
        Set
            Me.fuelTypeIdField = value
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
    Public Property modId() As Long
        Get
            Return Me.modIdField
        End Get
        Set
            Me.modIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerFromField
        End Get
        Set
            Me.powerFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpType() As System.Nullable(Of Boolean)
        Get
            ' Test HasValue before using Value. An If on a Nothing-valued Nullable(Of Boolean) is
            ' treated as False.
            Return Me.powerHpTypeField
        End Get
        Set
            Me.powerHpTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerToField
        End Get
        Set
            Me.powerToField = value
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
    Public Property tonnageFrom() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageFromField
        End Get
        Set
            Me.tonnageFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnageTo() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageToField
        End Get
        Set
            Me.tonnageToField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class VehicleIdsByCarTypeManuIdModelIdCriteria2Record
    
    ''' <summary>
    ''' Same three-field layout as VehicleIdsByCarTypeManuIdModelIdCriteria3Record, with its own
    ''' type.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    Private carNameField As String
    
    Private firstCountryField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            ' Nothing when the returned record has no id. GetValueOrDefault gives 0 in that case.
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
Partial Public Class VehicleIdsByCarTypeManuIdModelIdCriteria2RecordSeq
    
    ''' <summary>
    ''' Array of Criteria2 records with no copying on get or set.
    ''' </summary>
    Private arrayField() As VehicleIdsByCarTypeManuIdModelIdCriteria2Record
    
    ''' <summary>
    ''' Set independently of arrayField. Check the array for Nothing rather than trusting this flag
    ''' alone.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByCarTypeManuIdModelIdCriteria2Record()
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
Partial Public Class VehicleIdsByCarTypeManuIdModelIdCriteria2Response
    
    ''' <summary>
    ''' Results are reached as data.array(i), and data may be Nothing.
    ''' </summary>
    Private dataField As VehicleIdsByCarTypeManuIdModelIdCriteria2RecordSeq
    
    ''' <summary>
    ''' 0 by default, because a plain Integer has no nil form in the message.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Nullable text that accompanies status. It may be Nothing.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByCarTypeManuIdModelIdCriteria2RecordSeq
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
            ' Returns Nothing when the response carried no text, so callers must check it before
            ' using string members.
            Return Me.statusTextField
        End Get
        Set
            Me.statusTextField = value
        End Set
    End Property
End Class
