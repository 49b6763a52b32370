' Defines the SOAP-encoded message classes that XmlSerializer writes and reads for a web service.
' Request classes hold the inputs of a call. Each response class holds an Integer status, a
' statusText string and a data reference to a RecordSeq, whose array holds the returned records
' and whose empty flag travels beside it. Every class only keeps values in private fields behind
' plain properties, with no checks and no calls between them, so the serializer fills them through
' the setters and reads them through the getters. Option Strict Off allows implicit narrowing
' conversions in this file, and Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class CriteriaAttributesByCriteriaArticlesResponse
    
    ''' <summary>
    ''' Holds the returned records. The property carries IsNullable, so a Nothing here is written as
    ''' a nil element rather than dropped, and a received nil leaves it Nothing; check it before
    ''' touching data.array.
    ''' </summary>
    Private dataField As CriteriaAttributesByCriteriaArticlesRecordSeq
    
    ''' <summary>
    ''' An Integer with no nullable form, so it always takes part in serialization and reads as 0
    ''' when never set. The meaning of particular codes is not defined by these classes.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Text sent alongside status; it may be Nothing after deserialization when the element arrived
    ''' as nil.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CriteriaAttributesByCriteriaArticlesRecordSeq
        Get
            ' The class-level DebuggerStepThrough attribute makes the debugger step over this
            ' accessor instead of into it, and the same holds for every accessor in the file.
            Return Me.dataField
        End Get
        Set
            ' Stores the reference without checking it or copying it; Nothing is accepted and goes
            ' out as nil.
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            ' No range check is made, so any Integer, including negatives, is stored and later
            ' serialized unchanged.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class CriteriaAttributesByCriteriaArticlesRequest
    
    ''' <summary>
    ''' Request with two id lists, a criteria id, country and lang strings and a provider number.
    ''' Only the two lists and the two strings can be Nothing. The Long and the Integer always go
    ''' out, as 0 when never set.
    ''' </summary>
    Private articleIdsField As LongList
    
    Private articleLinkIdsField As LongList
    
    Private countryField As String
    
    ''' <summary>
    ''' A plain Long without IsNullable, so unlike RequiredAttributesRecord.criteriaId it cannot be
    ''' marked absent; forgetting to set it sends 0.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    ''' <summary>
    ''' Never Nothing; a request built without assigning provider sends 0 for it.
    ''' </summary>
    Private providerField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleIds() As LongList
        Get
            Return Me.articleIdsField
        End Get
        Set
            ' No check ties articleIds to articleLinkIds. Neither their lengths nor whether both
            ' are set is compared, and each setter stores whatever LongList or Nothing it is
            ' given.
            Me.articleIdsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkIds() As LongList
        Get
            Return Me.articleLinkIdsField
        End Get
        Set
            ' Setting this list leaves articleIds untouched, so the two id lists of a request can
            ' be changed independently.
            Me.articleLinkIdsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            ' The string is stored exactly as given, with no trimming or case change, and is
            ' serialized in that form.
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            ' Assigning this value leaves every other field as it was, so a single request object
            ' can be reused by changing only criteriaId between calls.
            Me.criteriaIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            ' Stored as given; Nothing goes out as a nil element.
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class RequiredAttributesRecord
    
    ''' <summary>
    ''' Both members are Nullable value types marked IsNullable, so a returned record can carry a
    ''' nil criteriaId or dutyFlag that stays distinct from 0 or False. Test HasValue before reading
    ''' Value, because reading Value when HasValue is False throws InvalidOperationException.
    ''' </summary>
    Private criteriaIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Three states are possible: True, False, or no value when the element arrived as nil.
    ''' </summary>
    Private dutyFlagField As System.Nullable(Of Boolean)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property criteriaId() As System.Nullable(Of Long)
        Get
            ' Returns the Nullable wrapper by value. For example, a nil element yields HasValue =
            ' False, while an element holding 0 yields HasValue = True and Value = 0.
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property dutyFlag() As System.Nullable(Of Boolean)
        Get
            Return Me.dutyFlagField
        End Get
        Set
            ' With Option Strict Off, a plain Boolean assigned here widens to a Nullable that has
            ' a value; only Nothing produces the no-value state.
            Me.dutyFlagField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class RequiredAttributesRecordSeq
    
    ''' <summary>
    ''' The array and the empty flag are separate fields. Nothing in this class sets empty when the
    ''' array is Nothing or has length 0, and nothing clears it when items are assigned.
    ''' </summary>
    Private arrayField() As RequiredAttributesRecord
    
    ''' <summary>
    ''' A Boolean, so it always takes part in serialization, as False when never set.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As RequiredAttributesRecord()
        Get
            ' Returns the stored array itself, not a copy, so replacing an element through the
            ' result changes this sequence.
            Return Me.arrayField
        End Get
        Set
            ' Keeps the caller's array reference, so later edits the caller makes to that array
            ' show up here. Nothing is accepted and is written as nil.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Because this flag is not linked to array, code that loops over records should check
            ' array IsNot Nothing rather than rely on empty alone.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class RequiredAttributesResponse
    
    ''' <summary>
    ''' Has the same status, statusText and data shape as
    ''' CriteriaAttributesByCriteriaArticlesResponse, but its data holds RequiredAttributesRecord
    ''' items. No shared base class or interface joins the two, so code handling both must treat
    ''' each type separately.
    ''' </summary>
    Private dataField As RequiredAttributesRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As RequiredAttributesRecordSeq
        Get
            ' Returns the same RequiredAttributesRecordSeq instance that is stored, so edits made
            ' through it change this response.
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
            ' Stored without validation; callers decide what each status value means.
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
            ' Any string, including Nothing or an empty one, is kept as given.
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class RequiredAttributesRequest
    
    ''' <summary>
    ''' Three inputs. Only country can be Nothing; genericArticleId and provider are value types
    ''' that always go out, as 0 when unset.
    ''' </summary>
    Private countryField As String
    
    ''' <summary>
    ''' A non-nullable Long, while the property with the same name in
    ''' ArticleDirectSearchAllNumbers2Request is Nullable(Of Long). Under Option Strict Off,
    ''' assigning that Nullable to this property compiles but throws at run time when the Nullable
    ''' has no value.
    ''' </summary>
    Private genericArticleIdField As Long
    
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
    Public Property genericArticleId() As Long
        Get
            Return Me.genericArticleIdField
        End Get
        Set
            ' No check is made that the id is positive; 0 or a negative number is stored and sent
            ' unchanged.
            Me.genericArticleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' Stored as given; setting it has no effect on country or genericArticleId.
            Me.providerField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class DirectArticlesByIdsSingleRequest
    
    ''' <summary>
    ''' Carries one article id plus a set of Boolean switches. Each switch defaults to False and is
    ''' always serialized, so any switch left unassigned is sent as False.
    ''' </summary>
    Private articleIdField As Long
    
    ''' <summary>
    ''' Independent of immediateAttributs; setting one does not change the other, and both are sent
    ''' exactly as assigned.
    ''' </summary>
    Private attributsField As Boolean
    
    Private countryField As String
    
    Private documentsField As Boolean
    
    ''' <summary>
    ''' Not tied to documents: no code here makes one imply the other, so documentsData = True with
    ''' documents = False is sent as is.
    ''' </summary>
    Private documentsDataField As Boolean
    
    Private eanNumbersField As Boolean
    
    Private immediateAttributsField As Boolean
    
    ''' <summary>
    ''' Separate from info, and each of the two is serialized on its own.
    ''' </summary>
    Private immediateInfoField As Boolean
    
    Private infoField As Boolean
    
    Private langField As String
    
    Private mainArticlesField As Boolean
    
    Private normalAustauschPriceField As Boolean
    
    Private oeNumbersField As Boolean
    
    ''' <summary>
    ''' Besides the two strings, the only input here that can be absent: Nothing is sent as nil,
    ''' which is distinct from every number. These classes do not define the Integer's format.
    ''' </summary>
    Private priceDateField As System.Nullable(Of Integer)
    
    Private pricesField As Boolean
    
    ''' <summary>
    ''' Never Nothing; an unset provider goes out as 0.
    ''' </summary>
    Private providerField As Integer
    
    Private replacedByNumbersField As Boolean
    
    Private replacedNumbersField As Boolean
    
    Private usageNumbersField As Boolean
    
    '''<remarks/>
    Public Property articleId() As Long
        Get
            ' A plain Long, so a request for article 0 cannot be told apart from one where
            ' articleId was never assigned.
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attributs() As Boolean
        Get
            Return Me.attributsField
        End Get
        Set
            Me.attributsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            ' Stored as given; Nothing goes out as a nil element.
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property documents() As Boolean
        Get
            Return Me.documentsField
        End Get
        Set
            Me.documentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property documentsData() As Boolean
        Get
            Return Me.documentsDataField
        End Get
        Set
            Me.documentsDataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property eanNumbers() As Boolean
        Get
            Return Me.eanNumbersField
        End Get
        Set
            Me.eanNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immediateAttributs() As Boolean
        Get
            Return Me.immediateAttributsField
        End Get
        Set
            Me.immediateAttributsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immediateInfo() As Boolean
        Get
            Return Me.immediateInfoField
        End Get
        Set
            Me.immediateInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property info() As Boolean
        Get
            Return Me.infoField
        End Get
        Set
            Me.infoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            ' Stored without checking its format or length.
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property mainArticles() As Boolean
        Get
            Return Me.mainArticlesField
        End Get
        Set
            Me.mainArticlesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property normalAustauschPrice() As Boolean
        Get
            Return Me.normalAustauschPriceField
        End Get
        Set
            Me.normalAustauschPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property oeNumbers() As Boolean
        Get
            Return Me.oeNumbersField
        End Get
        Set
            Me.oeNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceDate() As System.Nullable(Of Integer)
        Get
            ' Returns a Nullable(Of Integer) by value; read HasValue before Value.
            Return Me.priceDateField
        End Get
        Set
            ' Accepts a plain Integer through the widening conversion to Nullable. For example,
            ' priceDate = 5 stores HasValue True and Value 5, and priceDate = Nothing stores no
            ' value.
            Me.priceDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prices() As Boolean
        Get
            Return Me.pricesField
        End Get
        Set
            Me.pricesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' Any Integer is accepted, including 0 and negatives.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property replacedByNumbers() As Boolean
        Get
            Return Me.replacedByNumbersField
        End Get
        Set
            Me.replacedByNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property replacedNumbers() As Boolean
        Get
            Return Me.replacedNumbersField
        End Get
        Set
            Me.replacedNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property usageNumbers() As Boolean
        Get
            Return Me.usageNumbersField
        End Get
        Set
            ' Stores the flag with no side effect on the other switches.
            Me.usageNumbersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class DirectArticlesByIdsStringListRequest
    
    ''' <summary>
    ''' Has the same fields in the same order as DirectArticlesByIdsSingleRequest, except that
    ''' articleId is a StringList. The property name stays articleId, so the element name matches
    ''' the single-id form while the XML type carried under it differs.
    ''' </summary>
    Private articleIdField As StringList
    
    Private attributsField As Boolean
    
    Private countryField As String
    
    Private documentsField As Boolean
    
    Private documentsDataField As Boolean
    
    Private eanNumbersField As Boolean
    
    Private immediateAttributsField As Boolean
    
    Private immediateInfoField As Boolean
    
    Private infoField As Boolean
    
    Private langField As String
    
    Private mainArticlesField As Boolean
    
    Private normalAustauschPriceField As Boolean
    
    Private oeNumbersField As Boolean
    
    Private priceDateField As System.Nullable(Of Integer)
    
    Private pricesField As Boolean
    
    Private providerField As Integer
    
    Private replacedByNumbersField As Boolean
    
    Private replacedNumbersField As Boolean
    
    Private usageNumbersField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As StringList
        Get
            ' Returns the stored StringList reference.
            Return Me.articleIdField
        End Get
        Set
            ' Nothing is allowed and is written as nil, unlike the single-id class, where
            ' articleId is a Long that is always sent.
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attributs() As Boolean
        Get
            Return Me.attributsField
        End Get
        Set
            ' Defaults to False like every switch in this class; set it to True explicitly to send
            ' True.
            Me.attributsField = value
        End Set
    End Property
    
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
    Public Property documents() As Boolean
        Get
            Return Me.documentsField
        End Get
        Set
            Me.documentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property documentsData() As Boolean
        Get
            Return Me.documentsDataField
        End Get
        Set
            Me.documentsDataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property eanNumbers() As Boolean
        Get
            Return Me.eanNumbersField
        End Get
        Set
            Me.eanNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immediateAttributs() As Boolean
        Get
            Return Me.immediateAttributsField
        End Get
        Set
            Me.immediateAttributsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immediateInfo() As Boolean
        Get
            Return Me.immediateInfoField
        End Get
        Set
            Me.immediateInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property info() As Boolean
        Get
            Return Me.infoField
        End Get
        Set
            Me.infoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            ' Stored without checking.
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property mainArticles() As Boolean
        Get
            Return Me.mainArticlesField
        End Get
        Set
            Me.mainArticlesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property normalAustauschPrice() As Boolean
        Get
            Return Me.normalAustauschPriceField
        End Get
        Set
            Me.normalAustauschPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property oeNumbers() As Boolean
        Get
            Return Me.oeNumbersField
        End Get
        Set
            Me.oeNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceDate() As System.Nullable(Of Integer)
        Get
            Return Me.priceDateField
        End Get
        Set
            ' Behaves the same as priceDate in the single-id request: Nothing goes out as nil, and
            ' an Integer is wrapped with HasValue True.
            Me.priceDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prices() As Boolean
        Get
            Return Me.pricesField
        End Get
        Set
            Me.pricesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' Unset means 0 on the wire, since Integer cannot be Nothing.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property replacedByNumbers() As Boolean
        Get
            Return Me.replacedByNumbersField
        End Get
        Set
            Me.replacedByNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property replacedNumbers() As Boolean
        Get
            Return Me.replacedNumbersField
        End Get
        Set
            Me.replacedNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property usageNumbers() As Boolean
        Get
            Return Me.usageNumbersField
        End Get
        Set
            ' Stores the flag; no other field changes.
            Me.usageNumbersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class DirectArticlesByIdsRequest
    
    ''' <summary>
    ''' A third variant of the same request, with articleId held as a LongList. The three variants
    ''' share no base type, so a switch added to or renamed in one is not reflected in the other
    ''' two.
    ''' </summary>
    Private articleIdField As LongList
    
    Private attributsField As Boolean
    
    Private countryField As String
    
    Private documentsField As Boolean
    
    Private documentsDataField As Boolean
    
    Private eanNumbersField As Boolean
    
    Private immediateAttributsField As Boolean
    
    Private immediateInfoField As Boolean
    
    Private infoField As Boolean
    
    Private langField As String
    
    Private mainArticlesField As Boolean
    
    Private normalAustauschPriceField As Boolean
    
    Private oeNumbersField As Boolean
    
    Private priceDateField As System.Nullable(Of Integer)
    
    Private pricesField As Boolean
    
    Private providerField As Integer
    
    Private replacedByNumbersField As Boolean
    
    Private replacedNumbersField As Boolean
    
    Private usageNumbersField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As LongList
        Get
            ' Returns the LongList reference held by this request.
            Return Me.articleIdField
        End Get
        Set
            ' Accepts Nothing, which is written as nil; no count or content check is made on the
            ' list.
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attributs() As Boolean
        Get
            Return Me.attributsField
        End Get
        Set
            ' Sent as False unless assigned True.
            Me.attributsField = value
        End Set
    End Property
    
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
    Public Property documents() As Boolean
        Get
            Return Me.documentsField
        End Get
        Set
            Me.documentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property documentsData() As Boolean
        Get
            Return Me.documentsDataField
        End Get
        Set
            Me.documentsDataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property eanNumbers() As Boolean
        Get
            Return Me.eanNumbersField
        End Get
        Set
            Me.eanNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immediateAttributs() As Boolean
        Get
            Return Me.immediateAttributsField
        End Get
        Set
            Me.immediateAttributsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immediateInfo() As Boolean
        Get
            Return Me.immediateInfoField
        End Get
        Set
            ' Independent of info; each goes out as assigned.
            Me.immediateInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property info() As Boolean
        Get
            Return Me.infoField
        End Get
        Set
            Me.infoField = value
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
    Public Property mainArticles() As Boolean
        Get
            Return Me.mainArticlesField
        End Get
        Set
            Me.mainArticlesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property normalAustauschPrice() As Boolean
        Get
            Return Me.normalAustauschPriceField
        End Get
        Set
            Me.normalAustauschPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property oeNumbers() As Boolean
        Get
            Return Me.oeNumbersField
        End Get
        Set
            Me.oeNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceDate() As System.Nullable(Of Integer)
        Get
            Return Me.priceDateField
        End Get
        Set
            ' Nothing is written as nil, which stays distinct from any Integer.
            Me.priceDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prices() As Boolean
        Get
            Return Me.pricesField
        End Get
        Set
            Me.pricesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' An unset provider serializes as 0.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property replacedByNumbers() As Boolean
        Get
            Return Me.replacedByNumbersField
        End Get
        Set
            Me.replacedByNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property replacedNumbers() As Boolean
        Get
            Return Me.replacedNumbersField
        End Get
        Set
            Me.replacedNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property usageNumbers() As Boolean
        Get
            Return Me.usageNumbersField
        End Get
        Set
            ' Stores the flag only.
            Me.usageNumbersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class ArticleDirectSearchAllNumbersRecord
    
    ''' <summary>
    ''' Every member is either Nullable or a String marked IsNullable, so any field of a returned
    ''' record can be absent. Its SoapType namespace differs from that of the article classes in
    ''' this file, and the serializer qualifies this class's XML type by that namespace.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    Private articleNameField As String
    
    ''' <summary>
    ''' articleNo and articleSearchNo are two separate strings; neither is derived from the other
    ''' here, so each holds exactly what was received.
    ''' </summary>
    Private articleNoField As String
    
    Private articleSearchNoField As String
    
    Private brandNameField As String
    
    ''' <summary>
    ''' Nullable(Of Long). The matching request property is spelled brandno, and because element
    ''' names come from property names without an override, the two spellings are different
    ''' elements.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nullable(Of Integer) here, but a plain Integer in ArticleDirectSearchAllNumbers2Request.
    ''' Copying this value into the request needs a HasValue check or a fallback, since converting a
    ''' Nullable that has no value fails.
    ''' </summary>
    Private numberTypeField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As System.Nullable(Of Long)
        Get
            ' Returns by value; for an absent id, HasValue is False.
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleName() As String
        Get
            Return Me.articleNameField
        End Get
        Set
            Me.articleNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNo() As String
        Get
            ' May be Nothing when the element arrived as nil.
            Return Me.articleNoField
        End Get
        Set
            Me.articleNoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleSearchNo() As String
        Get
            Return Me.articleSearchNoField
        End Get
        Set
            Me.articleSearchNoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandName() As String
        Get
            ' Kept exactly as received; no trimming or case change is applied.
            Return Me.brandNameField
        End Get
        Set
            Me.brandNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As System.Nullable(Of Long)
        Get
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId() As System.Nullable(Of Long)
        Get
            Return Me.genericArticleIdField
        End Get
        Set
            Me.genericArticleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property numberType() As System.Nullable(Of Integer)
        Get
            ' Read HasValue before Value, because a nil element leaves this without a value.
            Return Me.numberTypeField
        End Get
        Set
            Me.numberTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class ArticleDirectSearchAllNumbersRecordSeq
    
    ''' <summary>
    ''' Follows the same array-plus-flag pattern as RequiredAttributesRecordSeq: the two are not
    ''' kept in step, and array may be Nothing.
    ''' </summary>
    Private arrayField() As ArticleDirectSearchAllNumbersRecord
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleDirectSearchAllNumbersRecord()
        Get
            ' Returns the array itself; element edits made through it change this sequence.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Always present, as False by default, whatever array holds.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class ArticleDirectSearchAllNumbersResponse
    
    ''' <summary>
    ''' Response wrapper for the search records; its type namespace matches
    ''' ArticleDirectSearchAllNumbersRecordSeq rather than the article responses.
    ''' </summary>
    Private dataField As ArticleDirectSearchAllNumbersRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleDirectSearchAllNumbersRecordSeq
        Get
            ' Check for Nothing before reading data.array.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class ArticleDirectSearchAllNumbers2Request
    
    ''' <summary>
    ''' Mixes optional inputs with ones that are always sent. articleNumber, brandno, country,
    ''' genericArticleId and lang can be Nothing. numberType, provider, searchExact and sortType are
    ''' value types, so they always go out, as 0 or False when unset.
    ''' </summary>
    Private articleNumberField As String
    
    ''' <summary>
    ''' Leaving this Nothing sends a nil element, which differs from sending 0.
    ''' </summary>
    Private brandnoField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    ''' <summary>
    ''' A plain Integer here, so it cannot be left out; an unset numberType is sent as 0.
    ''' </summary>
    Private numberTypeField As Integer
    
    Private providerField As Integer
    
    ''' <summary>
    ''' Defaults to False, so it is sent as False unless set to True.
    ''' </summary>
    Private searchExactField As Boolean
    
    ''' <summary>
    ''' Sent as 0 when unset; these classes do not define what each value selects.
    ''' </summary>
    Private sortTypeField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNumber() As String
        Get
            ' The text is stored exactly as given, with no trimming, case change or removal of
            ' separators, so any normalising must happen before it is assigned.
            Return Me.articleNumberField
        End Get
        Set
            Me.articleNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandno() As System.Nullable(Of Long)
        Get
            Return Me.brandnoField
        End Get
        Set
            Me.brandnoField = value
        End Set
    End Property
    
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
    Public Property genericArticleId() As System.Nullable(Of Long)
        Get
            Return Me.genericArticleIdField
        End Get
        Set
            ' Nothing goes out as nil. A value of 0 is a real value and is sent as 0.
            Me.genericArticleIdField = value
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
    Public Property numberType() As Integer
        Get
            Return Me.numberTypeField
        End Get
        Set
            Me.numberTypeField = value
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
            ' Stores the flag without touching articleNumber or any other field.
            Me.searchExactField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortType() As Integer
        Get
            Return Me.sortTypeField
        End Get
        Set
            Me.sortTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class AssignedArticlesByIdsSingleRequest
    
    ''' <summary>
    ''' Extends the single-id direct request shape with articleLinkId and four optional fields:
    ''' linkingTargetId, linkingTargetType, manuId and modId. The Boolean switches and priceDate
    ''' behave as in the direct requests, each switch going out as False unless set.
    ''' </summary>
    Private articleIdField As Long
    
    ''' <summary>
    ''' A plain Long, so unlike linkingTargetId it is always sent, as 0 when unset.
    ''' </summary>
    Private articleLinkIdField As Long
    
    Private attributsField As Boolean
    
    Private countryField As String
    
    Private documentsField As Boolean
    
    Private documentsDataField As Boolean
    
    Private eanNumbersField As Boolean
    
    Private immediateAttributsField As Boolean
    
    Private immediateInfoField As Boolean
    
    Private infoField As Boolean
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable(Of Long) marked IsNullable; Nothing goes out as nil.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' No check ties this string to linkingTargetId. Either can be set without the other, and each
    ''' is sent as assigned.
    ''' </summary>
    Private linkingTargetTypeField As String
    
    Private mainArticlesField As Boolean
    
    ''' <summary>
    ''' manuId and modId are independent Nullable values; neither setter looks at the other.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private modIdField As System.Nullable(Of Long)
    
    Private normalAustauschPriceField As Boolean
    
    Private oeNumbersField As Boolean
    
    ''' <summary>
    ''' Same Nullable(Of Integer) handling as priceDate in the direct requests.
    ''' </summary>
    Private priceDateField As System.Nullable(Of Integer)
    
    Private pricesField As Boolean
    
    Private providerField As Integer
    
    Private replacedByNumbersField As Boolean
    
    Private replacedNumbersField As Boolean
    
    Private usageNumbersField As Boolean
    
    '''<remarks/>
    Public Property articleId() As Long
        Get
            ' A plain Long, so an id of 0 cannot be told apart from one never set.
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property articleLinkId() As Long
        Get
            Return Me.articleLinkIdField
        End Get
        Set
            ' Stored without checking it against articleId.
            Me.articleLinkIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attributs() As Boolean
        Get
            Return Me.attributsField
        End Get
        Set
            Me.attributsField = value
        End Set
    End Property
    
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
    Public Property documents() As Boolean
        Get
            Return Me.documentsField
        End Get
        Set
            Me.documentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property documentsData() As Boolean
        Get
            Return Me.documentsDataField
        End Get
        Set
            Me.documentsDataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property eanNumbers() As Boolean
        Get
            Return Me.eanNumbersField
        End Get
        Set
            Me.eanNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immediateAttributs() As Boolean
        Get
            Return Me.immediateAttributsField
        End Get
        Set
            Me.immediateAttributsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property immediateInfo() As Boolean
        Get
            Return Me.immediateInfoField
        End Get
        Set
            Me.immediateInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property info() As Boolean
        Get
            Return Me.infoField
        End Get
        Set
            Me.infoField = value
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
    Public Property linkingTargetId() As System.Nullable(Of Long)
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
            ' A plain Long widens into this Nullable on assignment; only Nothing leaves it without
            ' a value.
            Me.linkingTargetIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetType() As String
        Get
            Return Me.linkingTargetTypeField
        End Get
        Set
            ' Stored as given; no list of allowed values is enforced here.
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property mainArticles() As Boolean
        Get
            Return Me.mainArticlesField
        End Get
        Set
            Me.mainArticlesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set
            ' Nothing is sent as nil, which is distinct from 0.
            Me.manuIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modId() As System.Nullable(Of Long)
        Get
            Return Me.modIdField
        End Get
        Set
            ' Stored with no check against manuId.
            Me.modIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property normalAustauschPrice() As Boolean
        Get
            Return Me.normalAustauschPriceField
        End Get
        Set
            Me.normalAustauschPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property oeNumbers() As Boolean
        Get
            Return Me.oeNumbersField
        End Get
        Set
            Me.oeNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceDate() As System.Nullable(Of Integer)
        Get
            Return Me.priceDateField
        End Get
        Set
            ' Nothing is sent as nil; an Integer is wrapped with HasValue True.
            Me.priceDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prices() As Boolean
        Get
            Return Me.pricesField
        End Get
        Set
            Me.pricesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' Unset means 0 on the wire.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property replacedByNumbers() As Boolean
        Get
            Return Me.replacedByNumbersField
        End Get
        Set
            Me.replacedByNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property replacedNumbers() As Boolean
        Get
            Return Me.replacedNumbersField
        End Get
        Set
            Me.replacedNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property usageNumbers() As Boolean
        Get
            Return Me.usageNumbersField
        End Get
        Set
            ' Like every setter in this file, stores the value and returns with no other effect.
            Me.usageNumbersField = value
        End Set
    End Property
End Class
