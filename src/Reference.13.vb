' Defines the requests, responses and result records that a SOAP-encoded motor and engine lookup
' service exchanges, so that XmlSerializer can convert them to and from encoded XML in the
' namespace named on each type. Each lookup follows the same chain. A Request object carries the
' search inputs. The matching Response carries an integer status, a status text and a data object.
' That data object is a RecordSeq holding an array of Record objects plus an empty flag. Every
' property reads or writes one private field with no validation, initial values or cross-field
' logic, so any rule about required inputs or how values combine is applied by whoever builds or
' reads these objects. Members declared as Nullable can travel as explicit nil elements, while
' plain Integer, Long and Boolean members always go out with a value, which is 0 or False when
' never set.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class EngineIdsByTecDocEngineNoRecordSeq

    ''' <summary>
    ''' Sequence wrapper carried in the data member of the engine-number response: an array of
    ''' records plus a separate empty flag. Neither field is derived from the other, so empty holds
    ''' exactly what was received. Because the array property allows nil, a result with no records
    ''' can arrive with array as Nothing rather than as a zero-length array, so test for Nothing
    ''' before reading Length.
    ''' </summary>
    Private arrayField() As EngineIdsByTecDocEngineNoRecord

    ''' <summary>
    ''' A plain Boolean, so it is always serialized. A newly constructed sequence reports False here
    ''' even though array is still Nothing, so code that builds a sequence by hand has to set it on
    ''' purpose.
    ''' </summary>
    Private emptyField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As EngineIdsByTecDocEngineNoRecord()
        Get
            ' Returns the stored array itself, not a copy, so changing an element through this
            ' getter changes the records held by this sequence.
            Return Me.arrayField
        End Get
        Set(value As EngineIdsByTecDocEngineNoRecord())
            ' Keeps the caller's array reference unchanged. Nothing is accepted and, because of
            ' IsNullable, is written as an explicit nil element instead of being left out.
            Me.arrayField = value
        End Set
    End Property

    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Not recomputed from array: a sequence holding an array of 3 records with empty set
            ' to True returns True here.
            Return Me.emptyField
        End Get
        Set(value As Boolean)
            Me.emptyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class EngineIdsByTecDocEngineNoResponse

    ''' <summary>
    ''' Envelope for the engine-number lookup. data carries the records, and status and statusText
    ''' carry the outcome sent with them. The three members are independent: nothing in the class
    ''' ties the presence of data to any particular status value.
    ''' </summary>
    Private dataField As EngineIdsByTecDocEngineNoRecordSeq

    ''' <summary>
    ''' Integer without a Nullable wrapper, so a status missing from the message cannot be told
    ''' apart from 0. Both cases leave this field at 0 after deserialization.
    ''' </summary>
    Private statusField As Integer

    ''' <summary>
    ''' May be Nothing whatever status holds, because the element is nullable and nothing here fills
    ''' it in.
    ''' </summary>
    Private statusTextField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As EngineIdsByTecDocEngineNoRecordSeq
        Get
            ' Returns the same sequence instance the setter stored. A caller that edits that
            ' sequence's array is editing this response's data.
            Return Me.dataField
        End Get
        Set(value As EngineIdsByTecDocEngineNoRecordSeq)
            Me.dataField = value
        End Set
    End Property

    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set(value As Integer)
            ' Any Integer is stored. No range or set of status codes is enforced here.
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statusText() As String
        Get
            ' Read with a Nothing check. A nil statusText element deserializes to Nothing, not to
            ' an empty string.
            Return Me.statusTextField
        End Get
        Set(value As String)
            Me.statusTextField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class EngineIdsByTecDocEngineNoRequest

    ''' <summary>
    ''' Input for the engine-number lookup: a country string plus two integers. Only country can be
    ''' left out as nil. motorNumber and provider are plain Integers, so they always appear in the
    ''' encoded message.
    ''' </summary>
    Private countryField As String

    ''' <summary>
    ''' If never assigned, this is sent as 0. A request built with only country set goes out with
    ''' motorNumber 0 and provider 0, which the receiver cannot distinguish from explicit zeros.
    ''' </summary>
    Private motorNumberField As Integer

    ''' <summary>
    ''' Every request class in this file carries a provider Integer, with the same always-sent,
    ''' 0-by-default behaviour.
    ''' </summary>
    Private providerField As Integer

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set(value As String)
            ' Nothing is accepted and becomes a nil element. No format or length check is made on
            ' the string.
            Me.countryField = value
        End Set
    End Property

    '''<remarks/>
    Public Property motorNumber() As Integer
        Get
            Return Me.motorNumberField
        End Get
        Set(value As Integer)
            ' Any Integer, including negatives, is stored as given.
            Me.motorNumberField = value
        End Set
    End Property

    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set(value As Integer)
            Me.providerField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorsByCarTypeManuIdTerm2Record

    ''' <summary>
    ''' One result row of the Term2 motor lookup. Every member is nullable: value types are wrapped
    ''' in Nullable(Of T) and strings may be Nothing. A column the service leaves nil therefore
    ''' comes back as Nothing instead of 0, which lets callers tell a missing cylinder count from a
    ''' real value.
    ''' </summary>
    Private cylinderField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Check HasValue before reading Value. Reading Value on an empty Nullable throws
    ''' InvalidOperationException.
    ''' </summary>
    Private cylinderCapacityField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nullable here, unlike the manuId input on MotorsByCarTypeManuIdTermRequest, which is a plain
    ''' Long. A result row can lack a manuId even when the request had to send one.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)

    Private manuTextField As String

    Private motorCodeField As String

    ''' <summary>
    ''' Comparing two rows with = on these Nullable(Of Long) values gives Nothing when either side
    ''' is empty. Inside an If that counts as False, so two rows that both lack motorId never
    ''' compare equal.
    ''' </summary>
    Private motorIdField As System.Nullable(Of Long)

    ''' <summary>
    ''' powerHP and powerKW are stored separately and neither is computed from the other. A row with
    ''' powerKW set and powerHP Nothing keeps exactly that.
    ''' </summary>
    Private powerHPField As System.Nullable(Of Integer)

    Private powerKWField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Free text that may be Nothing. No trimming or case change is applied.
    ''' </summary>
    Private sellsTermField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinder() As System.Nullable(Of Integer)
        Get
            ' Nullable(Of Integer) is a structure, so the caller receives a copy. Changing the
            ' returned value does not change the record.
            Return Me.cylinderField
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Assigning Nothing clears the value, and the member is then written as nil.
            Me.cylinderField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacity() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.cylinderCapacityField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set(value As System.Nullable(Of Long))
            Me.manuIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuText() As String
        Get
            Return Me.manuTextField
        End Get
        Set(value As String)
            Me.manuTextField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set(value As String)
            Me.motorCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId() As System.Nullable(Of Long)
        Get
            Return Me.motorIdField
        End Get
        Set(value As System.Nullable(Of Long))
            Me.motorIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHP() As System.Nullable(Of Integer)
        Get
            Return Me.powerHPField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.powerHPField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKW() As System.Nullable(Of Integer)
        Get
            Return Me.powerKWField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.powerKWField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sellsTerm() As String
        Get
            Return Me.sellsTermField
        End Get
        Set(value As String)
            ' Stored by reference as given. Strings are immutable, so this cannot be changed later
            ' through another reference.
            Me.sellsTermField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorsByCarTypeManuIdTerm2RecordSeq

    ''' <summary>
    ''' Sequence wrapper for Term2 rows. It has the same array-plus-empty shape as the other
    ''' RecordSeq classes but is a distinct class, and SoapTypeAttribute without a TypeName takes
    ''' the class name as the encoded type name. The sequence types therefore cannot be swapped for
    ''' one another on the wire.
    ''' </summary>
    Private arrayField() As MotorsByCarTypeManuIdTerm2Record

    ''' <summary>
    ''' Not kept in step with array. Read both when deciding whether any rows came back.
    ''' </summary>
    Private emptyField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorsByCarTypeManuIdTerm2Record()
        Get
            Return Me.arrayField
        End Get
        Set(value As MotorsByCarTypeManuIdTerm2Record())
            ' Stores the caller's array reference, so later changes to that array show through
            ' this property.
            Me.arrayField = value
        End Set
    End Property

    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set(value As Boolean)
            Me.emptyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorsByCarTypeManuIdTerm2Response

    ''' <summary>
    ''' Envelope for the Term2 motor lookup, laid out like every other response in this file: data,
    ''' status and statusText, with no link enforced between them.
    ''' </summary>
    Private dataField As MotorsByCarTypeManuIdTerm2RecordSeq

    ''' <summary>
    ''' Defaults to 0 when the element is absent, the same as an explicit 0.
    ''' </summary>
    Private statusField As Integer

    Private statusTextField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As MotorsByCarTypeManuIdTerm2RecordSeq
        Get
            Return Me.dataField
        End Get
        Set(value As MotorsByCarTypeManuIdTerm2RecordSeq)
            ' Accepts Nothing. A response can carry a status with no data sequence at all.
            Me.dataField = value
        End Set
    End Property

    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set(value As Integer)
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statusText() As String
        Get
            Return Me.statusTextField
        End Get
        Set(value As String)
            Me.statusTextField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorsByCarTypeManuIdTerm2Request

    ''' <summary>
    ''' Inputs for the Term2 motor lookup. Compared with MotorsByCarTypeManuIdTermRequest, it takes
    ''' carType as a String instead of an Integer, takes manuId as Nullable(Of Long) instead of
    ''' Long, and adds searchExact. The two request classes cannot be swapped even where their
    ''' property names match.
    ''' </summary>
    Private carTypeField As String

    ''' <summary>
    ''' Nullable string, sent as nil when left as Nothing. No format is checked.
    ''' </summary>
    Private countriesCarSelectionField As String

    ''' <summary>
    ''' A plain Boolean, so it is always sent and is False when unset. The nullable searchExact
    ''' below, by contrast, can be left unspecified.
    ''' </summary>
    Private countryGroupFlagField As Boolean

    Private langField As String

    ''' <summary>
    ''' Left as Nothing, this is sent as nil rather than 0. That is the one difference in meaning
    ''' from the plain Long manuId of the non-2 request.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)

    Private motorCodeField As String

    Private providerField As Integer

    ''' <summary>
    ''' Three states: True, False or Nothing, and Nothing is sent as nil. In VB, If req.searchExact
    ''' Then treats Nothing as False, so test HasValue when "unset" must be handled separately.
    ''' </summary>
    Private searchExactField As System.Nullable(Of Boolean)

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType() As String
        Get
            ' A string here, although the same-named property on MotorsByCarTypeManuIdTermRequest
            ' is an Integer. Code that fills both kinds of request needs a conversion.
            Return Me.carTypeField
        End Get
        Set(value As String)
            Me.carTypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countriesCarSelection() As String
        Get
            Return Me.countriesCarSelectionField
        End Get
        Set(value As String)
            Me.countriesCarSelectionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property countryGroupFlag() As Boolean
        Get
            Return Me.countryGroupFlagField
        End Get
        Set(value As Boolean)
            Me.countryGroupFlagField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set(value As String)
            Me.langField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set(value As System.Nullable(Of Long))
            Me.manuIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set(value As String)
            Me.motorCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set(value As Integer)
            ' Any Integer is stored and always sent.
            Me.providerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchExact() As System.Nullable(Of Boolean)
        Get
            Return Me.searchExactField
        End Get
        Set(value As System.Nullable(Of Boolean))
            ' Assigning Nothing puts the flag back to unspecified.
            Me.searchExactField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorsByCarTypeManuIdTermRecord

    ''' <summary>
    ''' Result row of the non-2 Term lookup. It has the same names, types and nullability as
    ''' MotorsByCarTypeManuIdTerm2Record but is its own class, because its encoded type name comes
    ''' from the class name. Moving data between the two means copying each member.
    ''' </summary>
    Private cylinderField As System.Nullable(Of Integer)

    Private cylinderCapacityField As System.Nullable(Of Integer)

    Private manuIdField As System.Nullable(Of Long)

    ''' <summary>
    ''' May be Nothing. A nil element is not turned into an empty string.
    ''' </summary>
    Private manuTextField As String

    Private motorCodeField As String

    Private motorIdField As System.Nullable(Of Long)

    ''' <summary>
    ''' Like its Term2 counterpart, this is not linked to powerKW, and each may be Nothing on its
    ''' own.
    ''' </summary>
    Private powerHPField As System.Nullable(Of Integer)

    Private powerKWField As System.Nullable(Of Integer)

    Private sellsTermField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinder() As System.Nullable(Of Integer)
        Get
            ' Returns a copy of the Nullable structure. Check HasValue before reading Value.
            Return Me.cylinderField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.cylinderField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacity() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.cylinderCapacityField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set(value As System.Nullable(Of Long))
            ' Accepts Nothing, which is written as a nil element.
            Me.manuIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuText() As String
        Get
            Return Me.manuTextField
        End Get
        Set(value As String)
            Me.manuTextField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set(value As String)
            Me.motorCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId() As System.Nullable(Of Long)
        Get
            Return Me.motorIdField
        End Get
        Set(value As System.Nullable(Of Long))
            Me.motorIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHP() As System.Nullable(Of Integer)
        Get
            Return Me.powerHPField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.powerHPField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKW() As System.Nullable(Of Integer)
        Get
            Return Me.powerKWField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.powerKWField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sellsTerm() As String
        Get
            Return Me.sellsTermField
        End Get
        Set(value As String)
            ' Stores the string reference unchanged.
            Me.sellsTermField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorsByCarTypeManuIdTermRecordSeq

    ''' <summary>
    ''' Sequence wrapper for the non-2 Term rows, with the same array-plus-empty layout and the same
    ''' lack of any link between the two fields.
    ''' </summary>
    Private arrayField() As MotorsByCarTypeManuIdTermRecord

    ''' <summary>
    ''' False until set, even while array is Nothing.
    ''' </summary>
    Private emptyField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorsByCarTypeManuIdTermRecord()
        Get
            ' Returns the stored array, not a copy.
            Return Me.arrayField
        End Get
        Set(value As MotorsByCarTypeManuIdTermRecord())
            Me.arrayField = value
        End Set
    End Property

    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set(value As Boolean)
            ' Stored as given and not checked against array.
            Me.emptyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorsByCarTypeManuIdTermResponse

    ''' <summary>
    ''' Envelope for the non-2 Term motor lookup: a data sequence alongside a status and its text.
    ''' </summary>
    Private dataField As MotorsByCarTypeManuIdTermRecordSeq

    ''' <summary>
    ''' A missing status element and a status of 0 both end up as 0.
    ''' </summary>
    Private statusField As Integer

    Private statusTextField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As MotorsByCarTypeManuIdTermRecordSeq
        Get
            ' May return Nothing when the sender wrote a nil data element.
            Return Me.dataField
        End Get
        Set(value As MotorsByCarTypeManuIdTermRecordSeq)
            Me.dataField = value
        End Set
    End Property

    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set(value As Integer)
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statusText() As String
        Get
            Return Me.statusTextField
        End Get
        Set(value As String)
            Me.statusTextField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorsByCarTypeManuIdTermRequest

    ''' <summary>
    ''' Inputs for the non-2 Term motor lookup. carType is a plain Integer and manuId a plain Long,
    ''' so both are always sent and are 0 when unset. Unlike the Term2 request there is no
    ''' searchExact member.
    ''' </summary>
    Private carTypeField As Integer

    ''' <summary>
    ''' Nullable string, written as nil when Nothing.
    ''' </summary>
    Private countriesCarSelectionField As String

    ''' <summary>
    ''' Always sent. False when the caller never sets it.
    ''' </summary>
    Private countryGroupFlagField As Boolean

    Private langField As String

    ''' <summary>
    ''' Not nullable. A request built without setting it goes out with manuId 0, and no
    ''' "unspecified" state is possible.
    ''' </summary>
    Private manuIdField As Long

    Private motorCodeField As String

    Private providerField As Integer

    '''<remarks/>
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set(value As Integer)
            ' Any Integer is stored. No mapping from the string form used by the Term2 request
            ' takes place here.
            Me.carTypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countriesCarSelection() As String
        Get
            Return Me.countriesCarSelectionField
        End Get
        Set(value As String)
            Me.countriesCarSelectionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property countryGroupFlag() As Boolean
        Get
            Return Me.countryGroupFlagField
        End Get
        Set(value As Boolean)
            Me.countryGroupFlagField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set(value As String)
            Me.langField = value
        End Set
    End Property

    '''<remarks/>
    Public Property manuId() As Long
        Get
            Return Me.manuIdField
        End Get
        Set(value As Long)
            ' Any Long is accepted, including 0 and negatives.
            Me.manuIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set(value As String)
            Me.motorCodeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set(value As Integer)
            ' Always serialized, like provider on every other request here.
            Me.providerField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorIdsByManuIdCriteria2Record

    ''' <summary>
    ''' Result row of the Criteria2 lookup. It holds only a nullable motorId, so this lookup's
    ''' response yields ids and none of the descriptive columns the Term records carry.
    ''' </summary>
    Private motorIdField As System.Nullable(Of Long)

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId() As System.Nullable(Of Long)
        Get
            ' Returns a copy of the Nullable value. An empty row gives Nothing, and reading Value
            ' on it throws.
            Return Me.motorIdField
        End Get
        Set(value As System.Nullable(Of Long))
            ' Nothing is accepted and is written as a nil element.
            Me.motorIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorIdsByManuIdCriteria2RecordSeq

    ''' <summary>
    ''' Sequence wrapper for Criteria2 rows. It follows the same array-plus-empty pattern, with a
    ''' distinct encoded type name taken from the class name.
    ''' </summary>
    Private arrayField() As MotorIdsByManuIdCriteria2Record

    ''' <summary>
    ''' Independent of array and False by default.
    ''' </summary>
    Private emptyField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorIdsByManuIdCriteria2Record()
        Get
            Return Me.arrayField
        End Get
        Set(value As MotorIdsByManuIdCriteria2Record())
            ' Keeps the caller's array reference, not a copy.
            Me.arrayField = value
        End Set
    End Property

    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set(value As Boolean)
            Me.emptyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorIdsByManuIdCriteria2Response

    ''' <summary>
    ''' Envelope for the Criteria2 lookup, with the same data, status and statusText layout as the
    ''' other responses.
    ''' </summary>
    Private dataField As MotorIdsByManuIdCriteria2RecordSeq

    ''' <summary>
    ''' A missing element reads back as 0.
    ''' </summary>
    Private statusField As Integer

    Private statusTextField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As MotorIdsByManuIdCriteria2RecordSeq
        Get
            ' May be Nothing when a nil data element was received.
            Return Me.dataField
        End Get
        Set(value As MotorIdsByManuIdCriteria2RecordSeq)
            Me.dataField = value
        End Set
    End Property

    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set(value As Integer)
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statusText() As String
        Get
            ' May be Nothing whatever status holds.
            Return Me.statusTextField
        End Get
        Set(value As String)
            Me.statusTextField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorIdsByManuIdCriteria2Request

    ''' <summary>
    ''' Inputs for the Criteria2 lookup: identifiers, lower and upper bounds, flags and text
    ''' filters. carType and provider are the only members that are not nullable, so they are the
    ''' only ones always sent with a value. Every other member can go out as nil when left unset.
    ''' </summary>
    Private carTypeField As Integer

    Private countryField As String

    ''' <summary>
    ''' Lower bound of a pair with cylinderCapacityTo. The class does not check that From is at most
    ''' To: a From of 2000 with a To of 1000 is stored and sent as given. Either bound may be left
    ''' Nothing on its own.
    ''' </summary>
    Private cylinderCapacityFromField As System.Nullable(Of Integer)

    Private cylinderCapacityToField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nullable(Of Long), so "no fuel filter" is expressed as Nothing, sent as nil, rather than as
    ''' 0.
    ''' </summary>
    Private fuelTypeIdField As System.Nullable(Of Long)

    Private langField As String

    Private manuIdField As System.Nullable(Of Long)

    Private motorCodeField As String

    ''' <summary>
    ''' Lower bound of a pair with powerTo. As with the cylinder capacity pair, no ordering check is
    ''' made, and one bound may be set while the other stays Nothing.
    ''' </summary>
    Private powerFromField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Three-state flag. Its value does not change how powerFrom or powerTo are stored here: both
    ''' are sent exactly as assigned whatever this holds.
    ''' </summary>
    Private powerHpTypeField As System.Nullable(Of Boolean)

    Private powerToField As System.Nullable(Of Integer)

    Private providerField As Integer

    ''' <summary>
    ''' searchExactCode and searchExactTerm are separate three-state flags. Each can be True, False
    ''' or Nothing independently of the other.
    ''' </summary>
    Private searchExactCodeField As System.Nullable(Of Boolean)

    Private searchExactTermField As System.Nullable(Of Boolean)

    Private sellsTermField As String

    ''' <summary>
    ''' A single nullable Integer, not a range. Nothing means the member is sent as nil.
    ''' </summary>
    Private yearOfConstructionField As System.Nullable(Of Integer)

    '''<remarks/>
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set(value As Integer)
            ' Any Integer is stored and always sent, 0 if never assigned.
            Me.carTypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set(value As String)
            Me.countryField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityFrom() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityFromField
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Stored as given. No check against cylinderCapacityTo happens on assignment.
            Me.cylinderCapacityFromField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityTo() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityToField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.cylinderCapacityToField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId() As System.Nullable(Of Long)
        Get
            Return Me.fuelTypeIdField
        End Get
        Set(value As System.Nullable(Of Long))
            Me.fuelTypeIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set(value As String)
            Me.langField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set(value As System.Nullable(Of Long))
            ' Accepts Nothing, unlike the plain Long manuId of MotorIdsByManuIdCriteriaRequest.
            Me.manuIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set(value As String)
            Me.motorCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerFromField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.powerFromField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpType() As System.Nullable(Of Boolean)
        Get
            Return Me.powerHpTypeField
        End Get
        Set(value As System.Nullable(Of Boolean))
            ' Assigning Nothing puts the flag back to unspecified.
            Me.powerHpTypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerToField
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Stored as given. No check against powerFrom happens on assignment.
            Me.powerToField = value
        End Set
    End Property

    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set(value As Integer)
            Me.providerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchExactCode() As System.Nullable(Of Boolean)
        Get
            Return Me.searchExactCodeField
        End Get
        Set(value As System.Nullable(Of Boolean))
            ' Set independently of searchExactTerm.
            Me.searchExactCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchExactTerm() As System.Nullable(Of Boolean)
        Get
            Return Me.searchExactTermField
        End Get
        Set(value As System.Nullable(Of Boolean))
            ' Set independently of searchExactCode.
            Me.searchExactTermField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sellsTerm() As String
        Get
            Return Me.sellsTermField
        End Get
        Set(value As String)
            Me.sellsTermField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstruction() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionField
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Any Integer is stored. No range of years is enforced.
            Me.yearOfConstructionField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorIdsByManuIdCriteriaRecord

    ''' <summary>
    ''' Result row of the non-2 Criteria lookup, the same shape as MotorIdsByManuIdCriteria2Record
    ''' (one nullable motorId) but a separate class with its own encoded type name.
    ''' </summary>
    Private motorIdField As System.Nullable(Of Long)

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId() As System.Nullable(Of Long)
        Get
            ' Returns a copy. Check HasValue before Value.
            Return Me.motorIdField
        End Get
        Set(value As System.Nullable(Of Long))
            Me.motorIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorIdsByManuIdCriteriaRecordSeq

    ''' <summary>
    ''' Sequence wrapper for the non-2 Criteria rows, with array and empty stored independently.
    ''' </summary>
    Private arrayField() As MotorIdsByManuIdCriteriaRecord

    ''' <summary>
    ''' False by default, even while array is Nothing.
    ''' </summary>
    Private emptyField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorIdsByManuIdCriteriaRecord()
        Get
            Return Me.arrayField
        End Get
        Set(value As MotorIdsByManuIdCriteriaRecord())
            ' Keeps the caller's array reference as is.
            Me.arrayField = value
        End Set
    End Property

    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set(value As Boolean)
            Me.emptyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorIdsByManuIdCriteriaResponse

    ''' <summary>
    ''' Envelope for the non-2 Criteria lookup, the same layout as the other responses.
    ''' </summary>
    Private dataField As MotorIdsByManuIdCriteriaRecordSeq

    ''' <summary>
    ''' A missing status element and an explicit 0 read back the same.
    ''' </summary>
    Private statusField As Integer

    Private statusTextField As String

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As MotorIdsByManuIdCriteriaRecordSeq
        Get
            ' May be Nothing if the data element was nil.
            Return Me.dataField
        End Get
        Set(value As MotorIdsByManuIdCriteriaRecordSeq)
            Me.dataField = value
        End Set
    End Property

    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set(value As Integer)
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statusText() As String
        Get
            Return Me.statusTextField
        End Get
        Set(value As String)
            Me.statusTextField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://motorselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class MotorIdsByManuIdCriteriaRequest

    ''' <summary>
    ''' Inputs for the non-2 Criteria lookup. They match MotorIdsByManuIdCriteria2Request except
    ''' that manuId is a plain Long and searchExactCode and searchExactTerm are absent. A Criteria2
    ''' request therefore cannot be passed where this type is expected.
    ''' </summary>
    Private carTypeField As Integer

    Private countryField As String

    ''' <summary>
    ''' Lower bound of a pair with cylinderCapacityTo. No ordering check is made, and either bound
    ''' may be Nothing.
    ''' </summary>
    Private cylinderCapacityFromField As System.Nullable(Of Integer)

    Private cylinderCapacityToField As System.Nullable(Of Integer)

    Private fuelTypeIdField As System.Nullable(Of Long)

    Private langField As String

    ''' <summary>
    ''' Not nullable, so it is always sent and is 0 when unset. With Option Strict Off, assigning a
    ''' Nullable(Of Long) that has no value to this property compiles but throws
    ''' InvalidOperationException at run time.
    ''' </summary>
    Private manuIdField As Long

    Private motorCodeField As String

    ''' <summary>
    ''' Lower bound of a pair with powerTo. Neither value is compared with the other here.
    ''' </summary>
    Private powerFromField As System.Nullable(Of Integer)

    ''' <summary>
    ''' Three-state flag. It does not alter how powerFrom and powerTo are stored.
    ''' </summary>
    Private powerHpTypeField As System.Nullable(Of Boolean)

    Private powerToField As System.Nullable(Of Integer)

    Private providerField As Integer

    Private sellsTermField As String

    ''' <summary>
    ''' A single nullable Integer, sent as nil when left as Nothing.
    ''' </summary>
    Private yearOfConstructionField As System.Nullable(Of Integer)

    '''<remarks/>
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set(value As Integer)
            ' Any Integer is stored and always sent.
            Me.carTypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set(value As String)
            Me.countryField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityFrom() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityFromField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.cylinderCapacityFromField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityTo() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityToField
        End Get
        Set(value As System.Nullable(Of Integer))
            Me.cylinderCapacityToField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId() As System.Nullable(Of Long)
        Get
            Return Me.fuelTypeIdField
        End Get
        Set(value As System.Nullable(Of Long))
            Me.fuelTypeIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set(value As String)
            Me.langField = value
        End Set
    End Property

    '''<remarks/>
    Public Property manuId() As Long
        Get
            Return Me.manuIdField
        End Get
        Set(value As Long)
            ' Accepts any Long. 0 is stored like any other value, with no "not set" marker.
            Me.manuIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set(value As String)
            Me.motorCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerFromField
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Stored as given, with no comparison to powerTo.
            Me.powerFromField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpType() As System.Nullable(Of Boolean)
        Get
            Return Me.powerHpTypeField
        End Get
        Set(value As System.Nullable(Of Boolean))
            Me.powerHpTypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerToField
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Stored as given, with no comparison to powerFrom.
            Me.powerToField = value
        End Set
    End Property

    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set(value As Integer)
            ' Always serialized, 0 if never assigned.
            Me.providerField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sellsTerm() As String
        Get
            Return Me.sellsTermField
        End Get
        Set(value As String)
            Me.sellsTermField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstruction() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionField
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Assigning Nothing clears the filter, and the member is then written as nil.
            Me.yearOfConstructionField = value
        End Set
    End Property
End Class
