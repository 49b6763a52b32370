' Defines data classes that the XmlSerializer turns into SOAP-encoded messages and reads back from
' them. Request classes hold filter values and flags. Response classes wrap a status code, a
' status text and a record sequence, which holds an array of records. Each class is only private
' backing fields behind get/set properties with no checks, so what a caller assigns is exactly
' what gets written. Members marked IsNullable:=true go out as nil elements when they are Nothing,
' while plain Boolean, Integer and Long members are always written, as False or 0 when unset.
' Element names follow the property names as written, so renaming a property changes the message.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Request that names articles through the pairs in articleIdPairs and adds many Boolean flags plus
''' country, lang and linking target values. No constructor is declared, so the implicit
''' parameterless one leaves every flag False, provider 0 and every reference or Nullable member
''' Nothing. The serializer relies on that public parameterless constructor and the property setters
''' to rebuild an instance from a message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AssignedArticlesByIdsRequest
    
    ''' <summary>
    ''' Kept by reference. If the caller changes the same ArticleIdPairSeq after assigning it, the
    ''' change appears in what is serialized. When this is Nothing, the IsNullable setting writes an
    ''' explicit nil element rather than dropping it.
    ''' </summary>
    Private articleIdPairsField As ArticleIdPairSeq
    
    ''' <summary>
    ''' This Boolean, like every other flag here, has no SoapElement attribute and cannot be
    ''' Nothing. It is always written, and an unset flag goes out as false rather than as an absent
    ''' element.
    ''' </summary>
    Private attributsField As Boolean
    
    ''' <summary>
    ''' Passed through unchanged. Neither this setter nor lang checks format, case or length, and
    ''' Nothing is written as nil.
    ''' </summary>
    Private countryField As String
    
    Private documentsField As Boolean
    
    Private documentsDataField As Boolean
    
    Private eanNumbersField As Boolean
    
    Private immediateAttributsField As Boolean
    
    Private immediateInfoField As Boolean
    
    Private infoField As Boolean
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable(Of Long) lets the id be left out. Nothing is written as nil, and a value such as 42
    ''' is written as 42.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    Private mainArticlesField As Boolean
    
    ''' <summary>
    ''' manuId and modId work the same way as linkingTargetId: each may be Nothing independently of
    ''' the others, and the class does not require any combination of them.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private modIdField As System.Nullable(Of Long)
    
    Private normalAustauschPriceField As Boolean
    
    Private oeNumbersField As Boolean
    
    ''' <summary>
    ''' An Integer that may be Nothing. This class does no conversion, so whatever number is
    ''' assigned is the number sent.
    ''' </summary>
    Private priceDateField As System.Nullable(Of Integer)
    
    Private pricesField As Boolean
    
    ''' <summary>
    ''' A plain Integer, unlike the Nullable ids, so it is always sent. An instance whose provider
    ''' was never set sends 0.
    ''' </summary>
    Private providerField As Integer
    
    Private replacedByNumbersField As Boolean
    
    Private replacedNumbersField As Boolean
    
    Private usageNumbersField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleIdPairs() As ArticleIdPairSeq
        Get
            ' Returns the stored object itself, not a copy, so edits made through the returned
            ' reference change this request.
            Return Me.articleIdPairsField
        End Get
        Set
            ' No null check is made. Nothing is legal here because the property allows nil on the
            ' wire.
            Me.articleIdPairsField = value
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
            ' Returns exactly what was last assigned, or Nothing if country was never set.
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
            ' Like country, lang has no default. Reading it before it is assigned gives Nothing,
            ' which serializes as nil.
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
            ' Test HasValue before reading Value. Reading Value on an id that was never set throws
            ' InvalidOperationException.
            Return Me.linkingTargetIdField
        End Get
        Set
            ' Assigning a plain Long widens it to Nullable(Of Long), so setting 7 stores a value
            ' that HasValue reports as True.
            Me.linkingTargetIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetType() As String
        Get
            ' The string is sent as given. No list of allowed linking target types is enforced
            ' here.
            Return Me.linkingTargetTypeField
        End Get
        Set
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
            ' Returns the Nullable as stored, so a caller can tell "not set" (Nothing) apart from
            ' 0, which the Boolean and Integer members cannot express.
            Return Me.priceDateField
        End Get
        Set
            ' With Option Strict Off, a Long can be assigned here without a cast. A value above
            ' 2147483647 then throws OverflowException at run time instead of failing to compile.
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
            ' Returns 0 for a fresh instance, and that 0 is what gets sent if the caller does not
            ' assign provider.
            Return Me.providerField
        End Get
        Set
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
            ' The last property of the request. Flags are independent of each other, and setting
            ' one never changes another.
            Me.usageNumbersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net")>  _
Public Class ArticleIdPairSeq
    
    ''' <summary>
    ''' Wraps a list of ArticleIdPair items as an array plus a separate empty flag, in a different
    ''' XML namespace from the request that holds it. The two fields are not tied together: nothing
    ''' sets empty from the array length. A sender has to set both consistently, and a reader should
    ''' check array for Nothing whatever empty says.
    ''' </summary>
    Private arrayField() As ArticleIdPair
    
    ''' <summary>
    ''' Defaults to False. An instance with array Nothing and empty False still serializes, because
    ''' neither property looks at the other.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleIdPair()
        Get
            ' Arrays are reference types, so this hands out the stored array. Writing to its
            ' elements changes this sequence directly.
            Return Me.arrayField
        End Get
        Set
            ' Keeps the reference given. If the caller later runs ReDim on its own variable, that
            ' variable gets a new array and the stored one is left unchanged.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Reports only what was assigned. It is not computed from array, so an array of length
            ' 3 can still sit beside empty True.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net")>  _
Public Class ArticleIdPair
    
    ''' <summary>
    ''' Pairs an articleId with an articleLinkId, both plain Long with no IsNullable setting. Both
    ''' are always serialized, an unset one goes out as 0, and there is no way to send a missing
    ''' value.
    ''' </summary>
    Private articleIdField As Long
    
    Private articleLinkIdField As Long
    
    '''<remarks/>
    Public Property articleId() As Long
        Get
            ' Returns 0 until assigned. A caller cannot tell an unset id from a real id of 0.
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property articleLinkId() As Long
        Get
            ' Independent of articleId. Nothing in this class checks that the two belong together.
            Return Me.articleLinkIdField
        End Get
        Set
            Me.articleLinkIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds3SingleRequest
    
    ''' <summary>
    ''' Filter request in which assemblyGroupNodeId, brandNo and genericArticleId are each a single
    ''' Nullable(Of Long), so each can be left out as nil. It shares country, lang, linkingTargetId,
    ''' linkingTargetType, provider and sort with the StringList and LongList variants, which differ
    ''' only in the types of brandNo and genericArticleId.
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' A single optional number here. The sibling classes hold StringList or LongList in a member
    ''' of the same name, so code that copies between them cannot simply assign across.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' provider and sort are plain Integers and are therefore always present in the message, each 0
    ''' when not set.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Carried as a bare number. The class gives sort no meaning or range and accepts negative
    ''' values as readily as positive ones.
    ''' </summary>
    Private sortField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupNodeId() As System.Nullable(Of Long)
        Get
            ' Returns Nothing unless a node id was assigned. The attribute on this property then
            ' writes nil.
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            Me.assemblyGroupNodeIdField = value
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
    Public Property country() As String
        Get
            ' country, lang and linkingTargetType behave as in the other requests: strings passed
            ' through untouched, with Nothing written as nil.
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId() As System.Nullable(Of Long)
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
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
            Me.linkingTargetTypeField = value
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
    Public Property sort() As Integer
        Get
            ' Reading sort on a fresh instance gives 0, which is also what gets serialized.
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds3StringListRequest
    
    ''' <summary>
    ''' Same members as ArticleIds3SingleRequest except brandNo and genericArticleId, which here
    ''' hold StringList references instead of single numbers. Either may be Nothing and is then
    ''' written as nil.
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Stored by reference with no copy. Changes the caller makes to this StringList after
    ''' assigning it appear in the serialized request.
    ''' </summary>
    Private brandNoField As StringList
    
    Private countryField As String
    
    Private genericArticleIdField As StringList
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    Private sortField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupNodeId() As System.Nullable(Of Long)
        Get
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            Me.assemblyGroupNodeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As StringList
        Get
            ' Returns the same StringList object that was assigned, or Nothing.
            Return Me.brandNoField
        End Get
        Set
            ' No check that the list has entries. An empty StringList is stored and sent as
            ' readily as Nothing or a filled one.
            Me.brandNoField = value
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
    Public Property genericArticleId() As StringList
        Get
            Return Me.genericArticleIdField
        End Get
        Set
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId() As System.Nullable(Of Long)
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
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
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            ' As in the other requests, provider has no Nullable wrapper, so 0 is sent when it is
            ' not set.
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sort() As Integer
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds3Record
    
    ''' <summary>
    ''' One result row read from a response. Every member is either Nullable or a String with
    ''' IsNullable set, so any of them, articleId included, may come back as Nothing. Test with
    ''' HasValue or a Nothing check before use.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Read independently of articleId. A record may carry one of the two ids without the other,
    ''' and the class does not reject that.
    ''' </summary>
    Private articleLinkIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' articleNo is text, not a number, so values with leading zeros or letters are kept exactly as
    ''' received.
    ''' </summary>
    Private articleNoField As String
    
    Private brandNameField As String
    
    ''' <summary>
    ''' brandNo is numeric here, although the StringList request variant sends brand values in a
    ''' StringList. Comparing the two needs an explicit conversion.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private genericArticleNameField As String
    
    ''' <summary>
    ''' sortNo is a Nullable(Of Integer) while the ids are Nullable(Of Long). Assigning a Long above
    ''' 2147483647 compiles under Option Strict Off but overflows at run time.
    ''' </summary>
    Private sortNoField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As System.Nullable(Of Long)
        Get
            ' Returns the Nullable as deserialized. A nil element in the reply leaves it as
            ' Nothing.
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId() As System.Nullable(Of Long)
        Get
            Return Me.articleLinkIdField
        End Get
        Set
            Me.articleLinkIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNo() As String
        Get
            Return Me.articleNoField
        End Get
        Set
            Me.articleNoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandName() As String
        Get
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
    Public Property genericArticleName() As String
        Get
            Return Me.genericArticleNameField
        End Get
        Set
            Me.genericArticleNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sortNo() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when the reply carried nil for sortNo. Code that sorts by it must
            ' decide where such records go.
            Return Me.sortNoField
        End Get
        Set
            Me.sortNoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds3RecordSeq
    
    ''' <summary>
    ''' Holds the records of an ArticleIds3Response as an array plus an independent empty flag.
    ''' Nothing here prevents array from being Nothing whatever empty says, so loops over array
    ''' should guard against Nothing first.
    ''' </summary>
    Private arrayField() As ArticleIds3Record
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleIds3Record()
        Get
            ' The returned array is the stored one, not a copy. Sorting it in place reorders this
            ' sequence's records.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Only echoes the deserialized flag. Use array.Length, after a Nothing check, for the
            ' actual count.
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
Public Class ArticleIds3Response
    
    ''' <summary>
    ''' Wraps a reply. status is a plain Integer, so it always has a value, and it stays 0 if the
    ''' message carried no status element. statusText is a string that may be nil, and data refers
    ''' to the record sequence, which may be Nothing.
    ''' </summary>
    Private dataField As ArticleIds3RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleIds3RecordSeq
        Get
            ' May be Nothing. Callers should check it before reaching into data.array.
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            ' No meaning is assigned to particular status numbers here. The class only stores what
            ' was received.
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
            ' Free text paired with status. It may be Nothing even when status is set.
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
Public Class ArticleIds3Request
    
    ''' <summary>
    ''' LongList variant of the ArticleIds3 requests. brandNo and genericArticleId carry LongList
    ''' references, while assemblyGroupNodeId stays a single Nullable(Of Long).
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Kept by reference like the StringList members of the sibling class. Nothing means nil is
    ''' written.
    ''' </summary>
    Private brandNoField As LongList
    
    Private countryField As String
    
    Private genericArticleIdField As LongList
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    Private sortField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupNodeId() As System.Nullable(Of Long)
        Get
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            Me.assemblyGroupNodeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As LongList
        Get
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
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
    Public Property genericArticleId() As LongList
        Get
            ' Returns the assigned LongList unchanged. This class never creates one, so it is
            ' Nothing until the caller sets it.
            Return Me.genericArticleIdField
        End Get
        Set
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId() As System.Nullable(Of Long)
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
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
            Me.linkingTargetTypeField = value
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
    Public Property sort() As Integer
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2SingleRequest
    
    ''' <summary>
    ''' Matches ArticleIds3SingleRequest member for member except assemblyGroupNodeId, which here is
    ''' a plain Long with no SoapElement attribute. It is therefore always sent and cannot be left
    ''' out, so a caller that does not set it sends 0.
    ''' </summary>
    Private assemblyGroupNodeIdField As Long
    
    Private brandNoField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    Private sortField As Integer
    
    '''<remarks/>
    Public Property assemblyGroupNodeId() As Long
        Get
            ' Returns 0 on a fresh instance. Unlike the ArticleIds3 classes, there is no Nothing
            ' state to signal "not set".
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            ' Accepts any Long, including 0 and negatives. Moving a value over from an ArticleIds3
            ' request needs an explicit choice when that Nullable is Nothing, since reading its
            ' Value would throw.
            Me.assemblyGroupNodeIdField = value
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId() As System.Nullable(Of Long)
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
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
            Me.linkingTargetTypeField = value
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
    Public Property sort() As Integer
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2StringListRequest
    
    ''' <summary>
    ''' StringList counterpart within the ArticleIds2 requests. It combines the required Long
    ''' assemblyGroupNodeId with StringList brandNo and genericArticleId, each of which may be
    ''' Nothing.
    ''' </summary>
    Private assemblyGroupNodeIdField As Long
    
    Private brandNoField As StringList
    
    Private countryField As String
    
    Private genericArticleIdField As StringList
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    Private sortField As Integer
    
    '''<remarks/>
    Public Property assemblyGroupNodeId() As Long
        Get
            ' Always yields a number, 0 if unset, and that number is always serialized.
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            Me.assemblyGroupNodeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As StringList
        Get
            ' The same StringList reference that was assigned, with no copy made on read or write.
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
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
    Public Property genericArticleId() As StringList
        Get
            Return Me.genericArticleIdField
        End Get
        Set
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId() As System.Nullable(Of Long)
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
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
            Me.linkingTargetTypeField = value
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
    Public Property sort() As Integer
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2Record
    
    ''' <summary>
    ''' Same member names and types as ArticleIds3Record but a distinct class. A value of one cannot
    ''' be assigned to a variable of the other, and moving data between them means copying each
    ''' property, each of which keeps its own Nothing state.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    Private articleLinkIdField As System.Nullable(Of Long)
    
    Private articleNoField As String
    
    Private brandNameField As String
    
    Private brandNoField As System.Nullable(Of Long)
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private genericArticleNameField As String
    
    ''' <summary>
    ''' Same Integer range as in ArticleIds3Record: values above 2147483647 cannot be stored.
    ''' </summary>
    Private sortNoField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As System.Nullable(Of Long)
        Get
            ' May be Nothing when the reply sent nil. Test HasValue before reading Value.
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId() As System.Nullable(Of Long)
        Get
            Return Me.articleLinkIdField
        End Get
        Set
            Me.articleLinkIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNo() As String
        Get
            ' Kept as text, exactly as received.
            Return Me.articleNoField
        End Get
        Set
            Me.articleNoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandName() As String
        Get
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
    Public Property genericArticleName() As String
        Get
            Return Me.genericArticleNameField
        End Get
        Set
            Me.genericArticleNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sortNo() As System.Nullable(Of Integer)
        Get
            Return Me.sortNoField
        End Get
        Set
            Me.sortNoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2RecordSeq
    
    ''' <summary>
    ''' Record sequence for ArticleIds2Response, built like ArticleIds3RecordSeq: the array and the
    ''' empty flag are set separately and never reconciled.
    ''' </summary>
    Private arrayField() As ArticleIds2Record
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleIds2Record()
        Get
            ' Hands out the stored array itself. Element changes made by a caller are seen by
            ' anyone else holding this sequence.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2Response
    
    ''' <summary>
    ''' Reply wrapper for the ArticleIds2 requests, with the same shape as ArticleIds3Response: an
    ''' always-present Integer status, a nullable statusText and a possibly Nothing data sequence.
    ''' </summary>
    Private dataField As ArticleIds2RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleIds2RecordSeq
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
            ' Defaults to 0 when the reply omits the element, so 0 cannot be told apart from a
            ' missing status.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleIds2Request
    
    ''' <summary>
    ''' LongList form of the ArticleIds2 requests. The plain Long assemblyGroupNodeId must be set,
    ''' while brandNo and genericArticleId are optional LongList references.
    ''' </summary>
    Private assemblyGroupNodeIdField As Long
    
    Private brandNoField As LongList
    
    Private countryField As String
    
    Private genericArticleIdField As LongList
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    Private sortField As Integer
    
    '''<remarks/>
    Public Property assemblyGroupNodeId() As Long
        Get
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            Me.assemblyGroupNodeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As LongList
        Get
            ' Returns Nothing unless a LongList was assigned, and the property's attribute then
            ' writes nil.
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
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
    Public Property genericArticleId() As LongList
        Get
            Return Me.genericArticleIdField
        End Get
        Set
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId() As System.Nullable(Of Long)
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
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
            Me.linkingTargetTypeField = value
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
    Public Property sort() As Integer
        Get
            ' An unset sort gives 0 here, matching the other request classes.
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class UsageNumbersRecord
    
    ''' <summary>
    ''' Record with a single string that is passed through as received. It is Nothing when the
    ''' element arrives as nil.
    ''' </summary>
    Private usageNumberField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property usageNumber() As String
        Get
            ' No trimming or normalizing is applied, so surrounding spaces in the received text
            ' remain.
            Return Me.usageNumberField
        End Get
        Set
            Me.usageNumberField = value
        End Set
    End Property
End Class
