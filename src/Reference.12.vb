' Data classes that SOAP-encoded XML serialization maps to and from a vehicle lookup service:
' requests are built as the *Request objects, and replies are read back as the *Response objects.
' Each response wraps a *RecordSeq, which pairs an array of record objects with a separate empty
' flag, alongside an integer status and a status text. Readers therefore walk response.data.array
' and must allow both data and array to be Nothing. The vendor types share one SOAP namespace and
' the motor and engine types share another, so the namespace as well as the class name fixes how
' each type maps to XML. Every property simply passes through to its backing field, with no
' validation, defaulting or required call order.
Option Strict On
Option Explicit On



''' <summary>
''' One row of a vendor reply. Every member is either Nullable or String and carries IsNullable, so
''' a missing value stays Nothing and is written as a nil element rather than becoming 0 or an empty
''' string. Its members match VendorIdsRecord field for field. The two are still separate types
''' because each sequence class holds an array of only its own record type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VendorIds2Record
    
    ''' <summary>
    ''' Nothing means the reply carried no count. Test HasValue before reading Value, because
    ''' reading Value on an empty Nullable throws InvalidOperationException.
    ''' </summary>
    Private linkedArticlesField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Kept separate from linkedArticlesField, and nothing here relates the two counts, so either
    ''' one can be Nothing while the other has a value.
    ''' </summary>
    Private linkedCarsField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Uses Long rather than Integer, so identifiers beyond the 32-bit range still fit. Nothing
    ''' stands for an identifier that was not supplied.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private manuNameField As String
    
    ''' <summary>
    ''' Same Nullable(Of Long) pattern as manuIdField. The two identifiers are stored independently,
    ''' with no check that they agree.
    ''' </summary>
    Private markIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nothing and an empty string serialize differently. With IsNullable set, Nothing gives an
    ''' element marked nil, while an empty string gives an element with no text.
    ''' </summary>
    Private vendorNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedArticles() As System.Nullable(Of Integer)
        Get
            ' Returns the Nullable exactly as stored, so a Nothing is passed through unchanged to
            ' callers and to the serializer.
            Return Me.linkedArticlesField
        End Get
        Set
            ' Accepts Nothing and any Integer. There is no range or sign check, so whatever is
            ' assigned is what gets serialized.
            Me.linkedArticlesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedCars() As System.Nullable(Of Integer)
        Get
            Return Me.linkedCarsField
        End Get
        Set
            Me.linkedCarsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            ' Returns the stored Nullable(Of Long). Callers that need a plain Long must handle the
            ' Nothing case themselves, for example with GetValueOrDefault, which yields 0.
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
            ' Stores the string reference as given. Strings are immutable in .NET, so later
            ' changes to the caller's variable cannot alter this value.
            Me.manuNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markId() As System.Nullable(Of Long)
        Get
            Return Me.markIdField
        End Get
        Set
            Me.markIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vendorName() As String
        Get
            Return Me.vendorNameField
        End Get
        Set
            ' Assigning Nothing here makes the next serialization emit a nil vendorName element
            ' instead of omitting it.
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
Public Class VendorIds2RecordSeq
    
    ''' <summary>
    ''' Holds the rows of the reply. It may be Nothing, empty, or filled regardless of emptyField,
    ''' because neither accessor looks at the other field.
    ''' </summary>
    Private arrayField() As VendorIds2Record
    
    ''' <summary>
    ''' A plain Boolean, so a newly created sequence reads as not empty even though arrayField is
    ''' still Nothing. Consumers should check the array itself before indexing.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VendorIds2Record()
        Get
            ' Returns the stored array reference, not a copy. Changing an element through the
            ' result changes this object's contents.
            Return Me.arrayField
        End Get
        Set
            ' Keeps the caller's array instance, so later edits the caller makes to that array
            ' show up here as well.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Returns only the stored flag and does not look at the array length. For example,
            ' empty can be False while array has zero elements.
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
Public Class VendorIds2Response
    
    ''' <summary>
    ''' Nothing when the reply held no data element or held a nil one. Check it before reading
    ''' data.array.
    ''' </summary>
    Private dataField As VendorIds2RecordSeq
    
    ''' <summary>
    ''' Integer with no IsNullable, so a reply without a status and a reply with status 0 both read
    ''' back as 0. This class gives no particular code any meaning.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Free text that goes with status. It may be Nothing, and nothing here checks that it is
    ''' consistent with the numeric status.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VendorIds2RecordSeq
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
            ' Returns the raw integer. Whether a value means success is decided by callers, not by
            ' this class.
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
            ' Returns the stored text unchanged, including Nothing when the reply had none.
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
Public Class VendorIds2Request
    
    ''' <summary>
    ''' Typed String here, whereas VendorIdsRequest declares carType as Integer. Code that moves
    ''' values between the two request types must convert explicitly, because Option Strict rejects
    ''' implicit String-to-Integer assignments.
    ''' </summary>
    Private carTypeField As String
    
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' A Boolean with no Nothing state, so a request built without setting it carries False.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    Private countryUserSettingField As String
    
    ''' <summary>
    ''' Nullable text with no format check. Whatever string is assigned is what gets serialized.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' A plain Integer, so a request that never sets provider carries 0 rather than leaving the
    ''' value out.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Defaults to False like every Boolean field here. Set it explicitly whenever the intended
    ''' value is True.
    ''' </summary>
    Private searchExactField As Boolean
    
    ''' <summary>
    ''' Stored without trimming or checks for emptiness. An empty string and Nothing produce
    ''' different XML, as with the other IsNullable strings.
    ''' </summary>
    Private searchPatternField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType() As String
        Get
            Return Me.carTypeField
        End Get
        Set
            ' Takes any string, including Nothing, which is written as a nil carType element.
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
            ' Stores the string as given. The class does not split or parse it.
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
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' Accepts any Integer with no range check, and 0 is indistinguishable from never
            ' having set it.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchExact() As Boolean
        Get
            Return Me.searchExactField
        End Get
        Set
            Me.searchExactField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchPattern() As String
        Get
            Return Me.searchPatternField
        End Get
        Set
            ' Replaces the stored pattern. Nothing here reads or combines it with searchExact.
            Me.searchPatternField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VendorIdsRecord
    
    ''' <summary>
    ''' Same six members and types as VendorIds2Record. The two classes share no base type or
    ''' interface, so converting between them means copying each property one by one.
    ''' </summary>
    Private linkedArticlesField As System.Nullable(Of Integer)
    
    Private linkedCarsField As System.Nullable(Of Integer)
    
    Private manuIdField As System.Nullable(Of Long)
    
    Private manuNameField As String
    
    Private markIdField As System.Nullable(Of Long)
    
    Private vendorNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedArticles() As System.Nullable(Of Integer)
        Get
            ' Returns the Nullable(Of Integer) as stored. Test HasValue before using Value, as
            ' with VendorIds2Record.
            Return Me.linkedArticlesField
        End Get
        Set
            Me.linkedArticlesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedCars() As System.Nullable(Of Integer)
        Get
            Return Me.linkedCarsField
        End Get
        Set
            Me.linkedCarsField = value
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
    Public Property markId() As System.Nullable(Of Long)
        Get
            Return Me.markIdField
        End Get
        Set
            Me.markIdField = value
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
Public Class VendorIdsRecordSeq
    
    ''' <summary>
    ''' Typed as VendorIdsRecord, so this sequence can only hold rows of that class, not
    ''' VendorIds2Record rows.
    ''' </summary>
    Private arrayField() As VendorIdsRecord
    
    ''' <summary>
    ''' Starts False in a new instance, independently of arrayField, which starts as Nothing.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VendorIdsRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Stores the caller's array reference without copying it or checking its length.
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
Public Class VendorIdsResponse
    
    ''' <summary>
    ''' Typed VendorIdsRecordSeq, which ties this response to VendorIdsRecord rows only.
    ''' </summary>
    Private dataField As VendorIdsRecordSeq
    
    ''' <summary>
    ''' Same contract as VendorIds2Response.status: a missing status and a status of 0 both read as
    ''' 0.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VendorIdsRecordSeq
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
Public Class VendorIdsRequest
    
    ''' <summary>
    ''' Integer here, unlike the String carType of VendorIds2Request. A request that never sets it
    ''' carries 0.
    ''' </summary>
    Private carTypeField As Integer
    
    Private countriesCarSelectionField As String
    
    Private countryGroupFlagField As Boolean
    
    Private countryUserSettingField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Plain Integer. An unset provider is 0, not absent.
    ''' </summary>
    Private providerField As Integer
    
    Private searchExactField As Boolean
    
    Private searchPatternField As String
    
    '''<remarks/>
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set
            ' Accepts any Integer without validation. Negative values are stored and serialized as
            ' given.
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
    Public Property searchExact() As Boolean
        Get
            Return Me.searchExactField
        End Get
        Set
            Me.searchExactField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2SingleRequest
    
    ''' <summary>
    ''' Single-id version of MotorByIds2Request. The country, lang, motorDetails2 and provider
    ''' members match that class one for one, but motorIds holds one Long instead of a LongList.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Boolean, defaulting to False. It shares its name with MotorByIds2Record.motorDetails2, but
    ''' this class does not read or act on the flag itself.
    ''' </summary>
    Private motorDetails2Field As Boolean
    
    ''' <summary>
    ''' Despite the plural name, this holds a single Long. Because a value type cannot be Nothing,
    ''' an unset id is 0.
    ''' </summary>
    Private motorIdsField As Long
    
    ''' <summary>
    ''' Plain Integer, defaulting to 0 when never assigned.
    ''' </summary>
    Private providerField As Integer
    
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
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorDetails2() As Boolean
        Get
            Return Me.motorDetails2Field
        End Get
        Set
            Me.motorDetails2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorIds() As Long
        Get
            Return Me.motorIdsField
        End Get
        Set
            ' Overwrites the single id. To send several ids at once, use one of the list-typed
            ' request classes instead.
            Me.motorIdsField = value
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2StringListRequest
    
    ''' <summary>
    ''' Same members as MotorByIds2Request except motorIds, which is typed StringList instead of
    ''' LongList.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    Private motorDetails2Field As Boolean
    
    ''' <summary>
    ''' A reference type, so this field can be Nothing. Because its property carries IsNullable,
    ''' Nothing is written as a nil motorIds element.
    ''' </summary>
    Private motorIdsField As StringList
    
    Private providerField As Integer
    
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
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorDetails2() As Boolean
        Get
            Return Me.motorDetails2Field
        End Get
        Set
            Me.motorDetails2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorIds() As StringList
        Get
            Return Me.motorIdsField
        End Get
        Set
            ' Stores the caller's StringList reference as given, without copying it.
            Me.motorIdsField = value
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorDetailsRecord
    
    ''' <summary>
    ''' Detail row held by MotorByIds2Record.motorDetails2. Every member is Nullable or String, so
    ''' each value can be missing on its own.
    ''' </summary>
    Private cylinderField As System.Nullable(Of Integer)
    
    Private cylinderCapacityField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Free text kept exactly as received, with no parsing into fixed values.
    ''' </summary>
    Private fuelTypeField As String
    
    Private motorCodeField As String
    
    ''' <summary>
    ''' Nullable(Of Integer), unlike motorCodeField, which is a String. The two are not derived from
    ''' each other.
    ''' </summary>
    Private motorNumberField As System.Nullable(Of Integer)
    
    Private motorTypeField As String
    
    ''' <summary>
    ''' Stored separately from powerKWField. Nothing here converts one to the other, so they can
    ''' disagree, or one can be Nothing while the other has a value.
    ''' </summary>
    Private powerHPField As System.Nullable(Of Integer)
    
    Private powerKWField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nothing links this field to yearOfConstrToField: either may be Nothing, and their order is
    ''' not checked.
    ''' </summary>
    Private yearOfConstrFromField As System.Nullable(Of Integer)
    
    Private yearOfConstrToField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinder() As System.Nullable(Of Integer)
        Get
            ' Returns the stored value. Use GetValueOrDefault only if treating a missing cylinder
            ' count as 0 is acceptable for the caller.
            Return Me.cylinderField
        End Get
        Set
            Me.cylinderField = value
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
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set
            Me.motorCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorNumber() As System.Nullable(Of Integer)
        Get
            Return Me.motorNumberField
        End Get
        Set
            Me.motorNumberField = value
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
            ' Accepts Nothing. powerKW is not updated along with it.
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
            ' Stores any Integer or Nothing, and does not compare it with yearOfConstrFrom.
            Me.yearOfConstrToField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2Record
    
    ''' <summary>
    ''' Uses the MotorByIdRecord type that MotorByIdsRecord also uses, so code written against
    ''' motorDetails works for rows of both reply types.
    ''' </summary>
    Private motorDetailsField As MotorByIdRecord
    
    ''' <summary>
    ''' A second detail record with a different shape. After deserialization, either or both of
    ''' motorDetails and motorDetails2 may be Nothing.
    ''' </summary>
    Private motorDetails2Field As MotorDetailsRecord
    
    ''' <summary>
    ''' Plain Long, unlike MotorByIdRecord.motorId, which is Nullable(Of Long). A row without an id
    ''' therefore reads 0 here.
    ''' </summary>
    Private motorIdField As Long
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorDetails() As MotorByIdRecord
        Get
            Return Me.motorDetailsField
        End Get
        Set
            ' Stores the reference, so the caller and this record share the same MotorByIdRecord
            ' instance afterwards.
            Me.motorDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorDetails2() As MotorDetailsRecord
        Get
            Return Me.motorDetails2Field
        End Get
        Set
            Me.motorDetails2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorId() As Long
        Get
            Return Me.motorIdField
        End Get
        Set
            ' Nothing checks that this id matches motorDetails.motorId, so the two can hold
            ' different values.
            Me.motorIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdRecord
    
    ''' <summary>
    ''' Shares cylinder, cylinderCapacity, motorCode, powerHP and powerKW with MotorDetailsRecord,
    ''' and adds manufacturer fields, an id and sellsTerm. The two classes have no common base type.
    ''' </summary>
    Private cylinderField As System.Nullable(Of Integer)
    
    Private cylinderCapacityField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nullable(Of Long). Nothing means the manufacturer id was not supplied.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private manuTextField As String
    
    Private motorCodeField As String
    
    ''' <summary>
    ''' Can be Nothing even when the enclosing record's Long motorId is set.
    ''' </summary>
    Private motorIdField As System.Nullable(Of Long)
    
    Private powerHPField As System.Nullable(Of Integer)
    
    Private powerKWField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Text kept as received. Like the other IsNullable strings, Nothing serializes as nil.
    ''' </summary>
    Private sellsTermField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinder() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderField
        End Get
        Set
            Me.cylinderField = value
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
    Public Property manuText() As String
        Get
            ' Returns the stored text unchanged, and does not look it up from manuId.
            Return Me.manuTextField
        End Get
        Set
            Me.manuTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set
            Me.motorCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId() As System.Nullable(Of Long)
        Get
            Return Me.motorIdField
        End Get
        Set
            ' Accepts Nothing, which a plain Long could not hold.
            Me.motorIdField = value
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
    Public Property sellsTerm() As String
        Get
            Return Me.sellsTermField
        End Get
        Set
            Me.sellsTermField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2RecordSeq
    
    ''' <summary>
    ''' Holds MotorByIds2Record rows. It may be Nothing even when emptyField is False.
    ''' </summary>
    Private arrayField() As MotorByIds2Record
    
    ''' <summary>
    ''' A Boolean that is stored independently of the array, with no check linking the two.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorByIds2Record()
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2Response
    
    ''' <summary>
    ''' Nothing when the reply held no data. Check it before reading data.array.
    ''' </summary>
    Private dataField As MotorByIds2RecordSeq
    
    ''' <summary>
    ''' Integer with no Nothing state, so a missing status reads 0.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As MotorByIds2RecordSeq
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIds2Request
    
    ''' <summary>
    ''' Nullable string, sent as nil when left as Nothing.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    Private motorDetails2Field As Boolean
    
    ''' <summary>
    ''' LongList reference. It may be Nothing, which IsNullable writes as a nil motorIds element.
    ''' </summary>
    Private motorIdsField As LongList
    
    Private providerField As Integer
    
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
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorDetails2() As Boolean
        Get
            Return Me.motorDetails2Field
        End Get
        Set
            ' Sets only the flag. Nothing in this class changes other members in response.
            Me.motorDetails2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorIds() As LongList
        Get
            Return Me.motorIdsField
        End Get
        Set
            ' Stores the caller's LongList reference, so later changes to that list show up in
            ' this request.
            Me.motorIdsField = value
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdsStringListRequest
    
    ''' <summary>
    ''' Same as MotorByIdsRequest except that motorIds is a StringList. Like that class, it has no
    ''' motorDetails2 member.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Typed StringList, so ids are carried in that type rather than as Long values.
    ''' </summary>
    Private motorIdsField As StringList
    
    Private providerField As Integer
    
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
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorIds() As StringList
        Get
            Return Me.motorIdsField
        End Get
        Set
            Me.motorIdsField = value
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdsRecord
    
    ''' <summary>
    ''' Holds the same MotorByIdRecord shape that MotorByIds2Record uses. It may be Nothing after
    ''' deserialization.
    ''' </summary>
    Private motorDetailsField As MotorByIdRecord
    
    ''' <summary>
    ''' Plain Long, which reads 0 when the row carried no id.
    ''' </summary>
    Private motorIdField As Long
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorDetails() As MotorByIdRecord
        Get
            Return Me.motorDetailsField
        End Get
        Set
            Me.motorDetailsField = value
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdsRecordSeq
    
    ''' <summary>
    ''' Holds MotorByIdsRecord rows, with the same Nothing and empty-flag caveats as the other
    ''' sequence classes.
    ''' </summary>
    Private arrayField() As MotorByIdsRecord
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorByIdsRecord()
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdsResponse
    
    ''' <summary>
    ''' Typed MotorByIdsRecordSeq, so this response carries only MotorByIdsRecord rows.
    ''' </summary>
    Private dataField As MotorByIdsRecordSeq
    
    ''' <summary>
    ''' Read 0 the same way whether the status was 0 or missing.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As MotorByIdsRecordSeq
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorByIdsRequest
    
    ''' <summary>
    ''' Nullable string, serialized as nil when Nothing.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' LongList reference that may be Nothing. Unlike MotorByIds2Request, this request has no
    ''' motorDetails2 flag.
    ''' </summary>
    Private motorIdsField As LongList
    
    Private providerField As Integer
    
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
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorIds() As LongList
        Get
            Return Me.motorIdsField
        End Get
        Set
            Me.motorIdsField = value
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class EngineIdsByTecDocEngineNoRecord
    
    ''' <summary>
    ''' The only member of this row class. A Nullable(Of Long) that is Nothing when the reply gave
    ''' no motor id.
    ''' </summary>
    Private motorIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId() As System.Nullable(Of Long)
        Get
            ' Returns the stored Nullable. Test HasValue before reading Value, which throws when
            ' the id is absent.
            Return Me.motorIdField
        End Get
        Set
            ' Accepts Nothing or any Long, with no range check.
            Me.motorIdField = value
        End Set
    End Property
End Class
