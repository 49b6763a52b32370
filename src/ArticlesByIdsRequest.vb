' Holds the input of an article request before SOAP-encoded serialization writes it. Three
' identifier collections, articleId, articleIdPairs and articleLinkId, name the articles. String
' and Nullable members give country, language, linking target, manufacturer, model and price date
' context. A set of Boolean switches completes the request. The class has no logic: the caller
' sets properties on a new instance, and each setter stores the value unchanged. Boolean and
' Integer members carry no IsNullable, so they are always written as False or 0 unless set. The
' other members become nil elements when left Nothing.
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
Public Class ArticlesByIdsRequest
    
    ''' <summary>
    ''' articleId, articleIdPairs and articleLinkId are independent and all optional. Nothing here
    ''' requires at least one of them to be set or checks that they agree.
    ''' </summary>
    Private articleIdField As LongList
    
    Private articleIdPairsField As ArticleIdPairSeq
    
    Private articleLinkIdField As LongList
    
    ''' <summary>
    ''' This and every other Boolean switch below is a plain Boolean. It defaults to False on a new
    ''' instance and is always written, so an unset switch goes out as an explicit False.
    ''' </summary>
    Private attributsField As Boolean
    
    ''' <summary>
    ''' country and lang are Strings sent as nil when Nothing; their content is not checked here.
    ''' </summary>
    Private countryField As String
    
    Private directSearchField As Boolean
    
    Private documentsField As Boolean
    
    Private documentsDataField As Boolean
    
    Private eanNumbersField As Boolean
    
    Private immediateAttributsField As Boolean
    
    Private immediateInfoField As Boolean
    
    Private infoField As Boolean
    
    Private langField As String
    
    ''' <summary>
    ''' linkingTargetId and linkingTargetType are set separately. Nothing keeps them paired, so one
    ''' can be sent without the other.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    Private mainArticlesField As Boolean
    
    ''' <summary>
    ''' manuId and modId are Nullable Longs, written as nil when Nothing rather than as 0.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private modIdField As System.Nullable(Of Long)
    
    Private normalAustauschPriceField As Boolean
    
    Private oeNumbersField As Boolean
    
    ''' <summary>
    ''' A Nullable Integer whose format is not checked here. It is set independently of the prices
    ''' switch, so either can be sent without the other.
    ''' </summary>
    Private priceDateField As System.Nullable(Of Integer)
    
    Private pricesField As Boolean
    
    ''' <summary>
    ''' A plain Integer that is always sent. A new instance sends 0 unless the caller assigns
    ''' another value.
    ''' </summary>
    Private providerField As Integer
    
    Private replacedByNumbersField As Boolean
    
    Private replacedNumbersField As Boolean
    
    Private usageNumbersField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As LongList
        Get
            ' Returns the stored list reference, so changes the caller makes through it are seen
            ' by the serializer when the request is written.
            Return Me.articleIdField
        End Get
        Set
            ' Accepts Nothing, which sends a nil element; it does not copy the given list.
            Me.articleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleIdPairs() As ArticleIdPairSeq
        Get
            Return Me.articleIdPairsField
        End Get
        Set
            Me.articleIdPairsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId() As LongList
        Get
            Return Me.articleLinkIdField
        End Get
        Set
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
    Public Property directSearch() As Boolean
        Get
            Return Me.directSearchField
        End Get
        Set
            Me.directSearchField = value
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
            Return Me.priceDateField
        End Get
        Set
            ' Any Integer is stored unchanged; no date validation happens in this setter.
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
            ' No range is enforced; negative values are stored and sent as given.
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
            Me.usageNumbersField = value
        End Set
    End Property
End Class
