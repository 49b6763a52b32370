' Defines the classes that SOAP-encoded serialization builds when it reads response data.
' ArticlesByIds2Response holds a status number, a status text and an ArticlesByIds2RecordSeq. That
' sequence wraps an array of ArticlesByIds2Record plus an empty flag. Each record groups optional
' sub-sequences with two single records, AssignedArticleById2Record and
' ArticleDirectSearchById2Record. No class holds logic: the serializer creates each object with
' its default constructor and fills it through the property setters, and every getter and setter
' passes the backing field through unchanged. Every type sits in one SoapType namespace, and
' members marked IsNullable are written as nil elements when they hold Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The attributes work together: SoapType places this type in the namespace that SOAP-encoded
''' serialization matches against, and literal XML serialization ignores Soap attributes.
''' Serializable also allows runtime binary serialization. DebuggerStepThrough makes the debugger
''' step over these accessors instead of stopping inside them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlesByIds2Response
    
    ''' <summary>
    ''' The record sequence for the whole reply. It stays Nothing when the element arrives nil or is
    ''' missing, so check it before reaching into data.array.
    ''' </summary>
    Private dataField As ArticlesByIds2RecordSeq
    
    ''' <summary>
    ''' A plain Integer with no IsNullable, so it is always written and cannot be Nothing. When the
    ''' element is missing on read it keeps the default 0, so 0 cannot tell a sent zero from an
    ''' absent status.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Text that goes with status. The two are set independently, and nothing here keeps them
    ''' consistent or derives one from the other.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticlesByIds2RecordSeq
        Get
            ' Returns the stored reference itself rather than a copy, so changes made through the
            ' returned object show up in this response.
            Return Me.dataField
        End Get
        Set
            ' Accepts Nothing and checks nothing, so assigning replaces the whole sequence at
            ' once; a Nothing value is later written as a nil element.
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            ' Any Integer is accepted, including negatives; no range is enforced.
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
            ' Accepts Nothing as well as an empty string, and the serializer writes the two
            ' differently: a nil element versus an empty one.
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
Public Class ArticlesByIds2RecordSeq
    
    ''' <summary>
    ''' The record array as received or assigned. It can be Nothing, an array of length zero, or
    ''' filled, and code that loops over it must handle all three. Because the getter hands out this
    ''' same instance, writing array(0) = x through it changes this sequence.
    ''' </summary>
    Private arrayField() As ArticlesByIds2Record
    
    ''' <summary>
    ''' A separate Boolean, False by default and always serialized because it carries no IsNullable.
    ''' No setter ties it to array, so empty = False with array Nothing is a state this class
    ''' allows, and readers should check both members.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticlesByIds2Record()
        Get
            ' Returns the live array, not a copy; resizing with ReDim on the returned reference
            ' rebinds only the caller's variable and does not change this field.
            Return Me.arrayField
        End Get
        Set
            ' Stores the given array reference as is; later changes the caller makes to that array
            ' stay visible here.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Reads the flag exactly as stored; nothing recomputes it from the array's length.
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
Public Class ArticlesByIds2Record
    
    ''' <summary>
    ''' Each of the sixteen fields below is an independent, optional section. Every property carries
    ''' IsNullable, so any section left Nothing is written as nil, and a record read back may hold
    ''' any mix of filled and Nothing sections. Test each one for Nothing before use.
    ''' </summary>
    Private articleAttributesField As AssignedArticleAttributsRecordSeq
    
    Private articleDocumentsField As ArticleDocumentsRecordSeq
    
    Private articleInfoField As AssignedArticleInfosRecordSeq
    
    Private articlePricesField As ArticlePricesRecordSeq
    
    ''' <summary>
    ''' Unlike the other sections this is a single record rather than a sequence. Together with
    ''' directArticle, it is one of exactly two members here that do not wrap an array.
    ''' </summary>
    Private assignedArticleField As AssignedArticleById2Record
    
    ''' <summary>
    ''' A second single record, separate from assignedArticle; nothing in this class requires either
    ''' one to be present, or both.
    ''' </summary>
    Private directArticleField As ArticleDirectSearchById2Record
    
    ''' <summary>
    ''' A separate member from articleDocuments with a different sequence type; the two are filled
    ''' and read independently.
    ''' </summary>
    Private documentDataField As ArticleDocumentsByDocIdRecordSeq
    
    Private eanNumberField As EanNumbersRecordSeq
    
    Private immediateAttributsField As ImmediateAttributsRecordSeq
    
    Private immediateInfoField As ImmediateInfosRecordSeq
    
    Private mainArticleField As MainArticlesRecordSeq
    
    ''' <summary>
    ''' The name is kept as the serializer matches it. Renaming the property changes the element
    ''' name it reads and writes.
    ''' </summary>
    Private normalAustauschPriceField As ArticlePricesNormalAustauschRecordSeq
    
    ''' <summary>
    ''' Sections such as this one and the replaced-number pair below each have their own type, so
    ''' code that reads one type cannot be reused for another without conversion.
    ''' </summary>
    Private oenNumbersField As ArticleOENumbersRecordSeq
    
    Private replacedByNumberField As ReplacedByNumbersRecordSeq
    
    Private replacedNumberField As ReplacedNumbersRecordSeq
    
    Private usageNumbersField As UsageNumbersRecordSeq
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleAttributes() As AssignedArticleAttributsRecordSeq
        Get
            ' Like every accessor in this record, it returns the stored reference, so callers
            ' share the same sequence object.
            Return Me.articleAttributesField
        End Get
        Set
            Me.articleAttributesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleDocuments() As ArticleDocumentsRecordSeq
        Get
            Return Me.articleDocumentsField
        End Get
        Set
            Me.articleDocumentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleInfo() As AssignedArticleInfosRecordSeq
        Get
            Return Me.articleInfoField
        End Get
        Set
            Me.articleInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articlePrices() As ArticlePricesRecordSeq
        Get
            Return Me.articlePricesField
        End Get
        Set
            Me.articlePricesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assignedArticle() As AssignedArticleById2Record
        Get
            Return Me.assignedArticleField
        End Get
        Set
            ' Assigning Nothing removes the section. The next serialization writes it as a nil
            ' element rather than leaving it out.
            Me.assignedArticleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property directArticle() As ArticleDirectSearchById2Record
        Get
            Return Me.directArticleField
        End Get
        Set
            Me.directArticleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property documentData() As ArticleDocumentsByDocIdRecordSeq
        Get
            Return Me.documentDataField
        End Get
        Set
            Me.documentDataField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property eanNumber() As EanNumbersRecordSeq
        Get
            Return Me.eanNumberField
        End Get
        Set
            Me.eanNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property immediateAttributs() As ImmediateAttributsRecordSeq
        Get
            Return Me.immediateAttributsField
        End Get
        Set
            Me.immediateAttributsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property immediateInfo() As ImmediateInfosRecordSeq
        Get
            Return Me.immediateInfoField
        End Get
        Set
            Me.immediateInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property mainArticle() As MainArticlesRecordSeq
        Get
            Return Me.mainArticleField
        End Get
        Set
            Me.mainArticleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property normalAustauschPrice() As ArticlePricesNormalAustauschRecordSeq
        Get
            Return Me.normalAustauschPriceField
        End Get
        Set
            Me.normalAustauschPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property oenNumbers() As ArticleOENumbersRecordSeq
        Get
            Return Me.oenNumbersField
        End Get
        Set
            Me.oenNumbersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property replacedByNumber() As ReplacedByNumbersRecordSeq
        Get
            Return Me.replacedByNumberField
        End Get
        Set
            Me.replacedByNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property replacedNumber() As ReplacedNumbersRecordSeq
        Get
            Return Me.replacedNumberField
        End Get
        Set
            Me.replacedNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property usageNumbers() As UsageNumbersRecordSeq
        Get
            Return Me.usageNumbersField
        End Get
        Set
            ' The last section setter; like the others it does no checking and keeps whatever
            ' reference it is given.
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
Public Class AssignedArticleById2Record
    
    ''' <summary>
    ''' Every member of this record is a String or a Nullable value, and every property carries
    ''' IsNullable. So a new instance has all members Nothing, and each one can be nil on the wire
    ''' independently of the others.
    ''' </summary>
    Private articleAddNameField As String
    
    ''' <summary>
    ''' A Nullable Long. Read .Value only after HasValue is True, because .Value on Nothing throws
    ''' InvalidOperationException; GetValueOrDefault returns 0 instead.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Kept apart from articleId, and nothing here links the two values or requires both to be set.
    ''' </summary>
    Private articleLinkIdField As System.Nullable(Of Long)
    
    Private articleNoField As String
    
    ''' <summary>
    ''' The numeric state and articleStateName below are separate fields. No setter keeps them in
    ''' step, so one can be Nothing while the other is filled.
    ''' </summary>
    Private articleStateField As System.Nullable(Of Long)
    
    Private articleStateNameField As String
    
    ''' <summary>
    ''' Each has... flag from here down is a three-state Nullable Boolean: True, False, or Nothing.
    ''' In a VB If statement, Nothing acts like False, so use HasValue where a missing answer must
    ''' be told apart from an explicit False.
    ''' </summary>
    Private hasAppendageField As System.Nullable(Of Boolean)
    
    Private hasAxleLinkField As System.Nullable(Of Boolean)
    
    Private hasCsGraphicsField As System.Nullable(Of Boolean)
    
    Private hasDocumentsField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A field of the same name also exists in ArticlePricesRecord. The two are stored separately
    ''' and are never synchronised.
    ''' </summary>
    Private hasLessDiscountField As System.Nullable(Of Boolean)
    
    Private hasMarkLinkField As System.Nullable(Of Boolean)
    
    Private hasMotorLinkField As System.Nullable(Of Boolean)
    
    Private hasOENField As System.Nullable(Of Boolean)
    
    Private hasPartListField As System.Nullable(Of Boolean)
    
    Private hasPricesField As System.Nullable(Of Boolean)
    
    Private hasSecurityInfoField As System.Nullable(Of Boolean)
    
    Private hasUsageField As System.Nullable(Of Boolean)
    
    Private hasVehicleLinkField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' packingUnit and quantityPerPackingUnit are Nullable Integers. VB arithmetic on them is
    ''' lifted, so a product is Nothing whenever either operand is: 4 * 10 gives 40, but 4 * Nothing
    ''' gives Nothing rather than 0.
    ''' </summary>
    Private packingUnitField As System.Nullable(Of Integer)
    
    Private quantityPerPackingUnitField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleAddName() As String
        Get
            Return Me.articleAddNameField
        End Get
        Set
            Me.articleAddNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As System.Nullable(Of Long)
        Get
            ' Returns the Nullable as stored, with no conversion; a Nothing here stays Nothing for
            ' the caller.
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
    Public Property articleState() As System.Nullable(Of Long)
        Get
            Return Me.articleStateField
        End Get
        Set
            Me.articleStateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleStateName() As String
        Get
            Return Me.articleStateNameField
        End Get
        Set
            Me.articleStateNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasAppendage() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAppendageField
        End Get
        Set
            ' Each flag setter, including this one, accepts Nothing, which is how a flag is reset
            ' to the unknown state.
            Me.hasAppendageField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasAxleLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAxleLinkField
        End Get
        Set
            Me.hasAxleLinkField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasCsGraphics() As System.Nullable(Of Boolean)
        Get
            Return Me.hasCsGraphicsField
        End Get
        Set
            Me.hasCsGraphicsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasDocuments() As System.Nullable(Of Boolean)
        Get
            Return Me.hasDocumentsField
        End Get
        Set
            Me.hasDocumentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasLessDiscount() As System.Nullable(Of Boolean)
        Get
            Return Me.hasLessDiscountField
        End Get
        Set
            Me.hasLessDiscountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasMarkLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMarkLinkField
        End Get
        Set
            Me.hasMarkLinkField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasMotorLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMotorLinkField
        End Get
        Set
            Me.hasMotorLinkField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasOEN() As System.Nullable(Of Boolean)
        Get
            Return Me.hasOENField
        End Get
        Set
            Me.hasOENField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasPartList() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPartListField
        End Get
        Set
            Me.hasPartListField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasPrices() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPricesField
        End Get
        Set
            Me.hasPricesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasSecurityInfo() As System.Nullable(Of Boolean)
        Get
            Return Me.hasSecurityInfoField
        End Get
        Set
            Me.hasSecurityInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasUsage() As System.Nullable(Of Boolean)
        Get
            Return Me.hasUsageField
        End Get
        Set
            Me.hasUsageField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasVehicleLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasVehicleLinkField
        End Get
        Set
            Me.hasVehicleLinkField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property packingUnit() As System.Nullable(Of Integer)
        Get
            Return Me.packingUnitField
        End Get
        Set
            ' No lower bound is checked, so zero or negative values are stored unchanged.
            Me.packingUnitField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityPerPackingUnit() As System.Nullable(Of Integer)
        Get
            Return Me.quantityPerPackingUnitField
        End Get
        Set
            Me.quantityPerPackingUnitField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePricesRecord
    
    ''' <summary>
    ''' One price entry. Like the assigned-article record, every member is a String or a Nullable
    ''' value and every property carries IsNullable, so each member may be nil independently.
    ''' </summary>
    Private currencyField As String
    
    ''' <summary>
    ''' Kept as text rather than a number, so any arithmetic use needs an explicit parse that can
    ''' fail on text that is not numeric.
    ''' </summary>
    Private discountField As String
    
    Private hasLessDiscountField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A whole-number Nullable Integer. Under Option Strict Off a Double can be assigned
    ''' implicitly; VB rounds half to even, so 12.5 is stored as 12 and 13.5 as 14.
    ''' </summary>
    Private priceField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The price type has a numeric id and a separate name field; nothing keeps them consistent.
    ''' </summary>
    Private priceTypeIdField As System.Nullable(Of Long)
    
    Private priceTypeNameField As String
    
    ''' <summary>
    ''' priceUnitId is a Nullable Long, while quantityUnitId two fields below is a String, so the
    ''' two unit ids cannot be compared or swapped without conversion.
    ''' </summary>
    Private priceUnitIdField As System.Nullable(Of Long)
    
    Private priceUnitNameField As String
    
    ''' <summary>
    ''' A String despite the Id suffix. Code that expects a number must parse it and handle failure.
    ''' </summary>
    Private quantityUnitIdField As String
    
    Private quantityUnitNameField As String
    
    ''' <summary>
    ''' validDateFrom and validDateTo are separate Nullable Integers. No check keeps From at or
    ''' below To, and either can be Nothing alone, so range tests must handle an open end.
    ''' </summary>
    Private validDateFromField As System.Nullable(Of Integer)
    
    Private validDateToField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property currency() As String
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property discount() As String
        Get
            Return Me.discountField
        End Get
        Set
            Me.discountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasLessDiscount() As System.Nullable(Of Boolean)
        Get
            Return Me.hasLessDiscountField
        End Get
        Set
            Me.hasLessDiscountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property price() As System.Nullable(Of Integer)
        Get
            ' Returns the stored Nullable directly; comparing it with a number yields Nothing, not
            ' False, when it holds no value.
            Return Me.priceField
        End Get
        Set
            Me.priceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceTypeId() As System.Nullable(Of Long)
        Get
            Return Me.priceTypeIdField
        End Get
        Set
            Me.priceTypeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceTypeName() As String
        Get
            Return Me.priceTypeNameField
        End Get
        Set
            Me.priceTypeNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceUnitId() As System.Nullable(Of Long)
        Get
            Return Me.priceUnitIdField
        End Get
        Set
            Me.priceUnitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceUnitName() As String
        Get
            Return Me.priceUnitNameField
        End Get
        Set
            Me.priceUnitNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityUnitId() As String
        Get
            Return Me.quantityUnitIdField
        End Get
        Set
            Me.quantityUnitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityUnitName() As String
        Get
            Return Me.quantityUnitNameField
        End Get
        Set
            Me.quantityUnitNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property validDateFrom() As System.Nullable(Of Integer)
        Get
            Return Me.validDateFromField
        End Get
        Set
            Me.validDateFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property validDateTo() As System.Nullable(Of Integer)
        Get
            Return Me.validDateToField
        End Get
        Set
            Me.validDateToField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePricesRecordSeq
    
    ''' <summary>
    ''' The same wrapper pattern as ArticlesByIds2RecordSeq: the array may be Nothing, empty or
    ''' filled, and the getter returns the live instance.
    ''' </summary>
    Private arrayField() As ArticlePricesRecord
    
    ''' <summary>
    ''' Always serialized, False by default, and set independently of array.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticlePricesRecord()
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AssignedArticleInfosRecord
    
    ''' <summary>
    ''' One info entry. The numeric ids and the String texts are all optional, and nothing here
    ''' checks that infoType and infoTypeName agree.
    ''' </summary>
    Private infoIdField As System.Nullable(Of Long)
    
    Private infoTextField As String
    
    ''' <summary>
    ''' infoType is numeric, while infoTypeName holds its text separately.
    ''' </summary>
    Private infoTypeField As System.Nullable(Of Long)
    
    Private infoTypeNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoId() As System.Nullable(Of Long)
        Get
            Return Me.infoIdField
        End Get
        Set
            Me.infoIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoText() As String
        Get
            Return Me.infoTextField
        End Get
        Set
            Me.infoTextField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoType() As System.Nullable(Of Long)
        Get
            Return Me.infoTypeField
        End Get
        Set
            Me.infoTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoTypeName() As String
        Get
            Return Me.infoTypeNameField
        End Get
        Set
            Me.infoTypeNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AssignedArticleInfosRecordSeq
    
    ''' <summary>
    ''' The array wrapper for info entries. The array is shared with the caller by reference, and
    ''' empty is not derived from it.
    ''' </summary>
    Private arrayField() As AssignedArticleInfosRecord
    
    ''' <summary>
    ''' The empty flag, with the same default and independence as in the other sequence wrappers.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AssignedArticleInfosRecord()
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AssignedArticleAttributsRecordSeq
    
    ''' <summary>
    ''' The array wrapper for attribute records, following the same Nothing, empty and
    ''' shared-reference rules as the other sequences.
    ''' </summary>
    Private arrayField() As AssignedArticleAttributsRecord
    
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AssignedArticleAttributsRecord()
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AssignedArticleAttributsRecord
    
    ''' <summary>
    ''' One attribute entry. Every member is optional, and a new instance has all of them Nothing.
    ''' </summary>
    Private attrBlockNoField As System.Nullable(Of Long)
    
    Private attrIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' attrIsConditional and attrIsInterval are three-state Nullable Booleans. An If statement
    ''' treats Nothing as False, so check HasValue where "not sent" must differ from False.
    ''' </summary>
    Private attrIsConditionalField As System.Nullable(Of Boolean)
    
    Private attrIsIntervalField As System.Nullable(Of Boolean)
    
    Private attrNameField As String
    
    Private attrShortNameField As String
    
    ''' <summary>
    ''' A Nullable Long stored without any check that it names an existing attribute id.
    ''' </summary>
    Private attrSuccessorIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' attrType is free text; no set of allowed values is enforced here.
    ''' </summary>
    Private attrTypeField As String
    
    Private attrUnitField As String
    
    ''' <summary>
    ''' The value is held as a String, next to a separate numeric attrValueId. Either may be Nothing
    ''' while the other is set, and parsing attrValue into a number is left to the caller.
    ''' </summary>
    Private attrValueField As String
    
    Private attrValueIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrBlockNo() As System.Nullable(Of Long)
        Get
            Return Me.attrBlockNoField
        End Get
        Set
            Me.attrBlockNoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId() As System.Nullable(Of Long)
        Get
            Return Me.attrIdField
        End Get
        Set
            Me.attrIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrIsConditional() As System.Nullable(Of Boolean)
        Get
            Return Me.attrIsConditionalField
        End Get
        Set
            Me.attrIsConditionalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrIsInterval() As System.Nullable(Of Boolean)
        Get
            Return Me.attrIsIntervalField
        End Get
        Set
            Me.attrIsIntervalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrName() As String
        Get
            Return Me.attrNameField
        End Get
        Set
            Me.attrNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrShortName() As String
        Get
            Return Me.attrShortNameField
        End Get
        Set
            Me.attrShortNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrSuccessorId() As System.Nullable(Of Long)
        Get
            Return Me.attrSuccessorIdField
        End Get
        Set
            Me.attrSuccessorIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrType() As String
        Get
            Return Me.attrTypeField
        End Get
        Set
            Me.attrTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrUnit() As String
        Get
            Return Me.attrUnitField
        End Get
        Set
            ' Stores the unit text unchanged; nothing relates it to attrValue.
            Me.attrUnitField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValue() As String
        Get
            Return Me.attrValueField
        End Get
        Set
            Me.attrValueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValueId() As System.Nullable(Of Long)
        Get
            Return Me.attrValueIdField
        End Get
        Set
            Me.attrValueIdField = value
        End Set
    End Property
End Class
