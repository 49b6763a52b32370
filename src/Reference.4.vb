' Defines the data classes exchanged with a SOAP web service; XmlSerializer maps each one to
' SOAP-encoded XML. Request classes carry a call's inputs. Each response class pairs a Seq wrapper
' with a status code and status text. Each Seq class holds an array of record objects plus an
' empty flag. Deserialization fills them from the top down: response, then Seq, then records, and
' ArticleAccessoryList4Record nests a detail record and a second Seq of attribute records. Every
' property reads or writes one private field, so all checks and links between values are left to
' the calling code.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The attribute block works the same way on every class in this file. SoapTypeAttribute sets the
''' XML type namespace used in SOAP-encoded messages, so changing that string breaks the match with
''' the service's schema and members stop being recognised. Serializable also permits runtime
''' serialization of instances. DebuggerStepThrough makes the debugger skip over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryList3Record
    
    ''' <summary>
    ''' Nullable fields let a value-type element arrive nil, leaving HasValue False. Reading .Value
    ''' then throws InvalidOperationException, so callers should test HasValue or use
    ''' GetValueOrDefault.
    ''' </summary>
    Private accessoryArticleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' String fields stay Nothing when the element is nil or absent, so calling members on them
    ''' directly can throw NullReferenceException; String.IsNullOrEmpty covers both cases.
    ''' </summary>
    Private accessoryArticleNameField As String
    
    Private accessoryLinkIdField As System.Nullable(Of Long)
    
    Private articleAddNameField As String
    
    ''' <summary>
    ''' Unlike the Long identifiers this is an Integer, so a value outside the Int32 range in a
    ''' reply makes deserialization fail instead of being truncated.
    ''' </summary>
    Private articleListNoField As System.Nullable(Of Integer)
    
    Private articleNameField As String
    
    Private articleNoField As String
    
    ''' <summary>
    ''' The numeric state and its name travel as separate elements; nothing here derives one from
    ''' the other, so setting one leaves the other unchanged.
    ''' </summary>
    Private articleStateField As System.Nullable(Of Long)
    
    Private articleStateNameField As String
    
    ''' <summary>
    ''' The brand text and number are stored independently in the same way, as are the generic
    ''' article id and name that follow; keep each pair consistent yourself when building a record
    ''' by hand.
    ''' </summary>
    Private brandNameField As String
    
    Private brandNoField As System.Nullable(Of Long)
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private genericArticleNameField As String
    
    ''' <summary>
    ''' Each has* flag has three states: True, False, or no value when the element was nil.
    ''' GetValueOrDefault() turns no value into False. Code that must tell "unknown" from "no"
    ''' should test HasValue first.
    ''' </summary>
    Private hasAxleLinkField As System.Nullable(Of Boolean)
    
    Private hasDocumentsField As System.Nullable(Of Boolean)
    
    Private hasMarkLinkField As System.Nullable(Of Boolean)
    
    Private hasMotorLinkField As System.Nullable(Of Boolean)
    
    Private hasOENField As System.Nullable(Of Boolean)
    
    Private hasPartListField As System.Nullable(Of Boolean)
    
    Private hasPricesField As System.Nullable(Of Boolean)
    
    Private hasSecurityInfoField As System.Nullable(Of Boolean)
    
    Private hasVehicleLinkField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' The three counts below are unrelated as far as this class goes. Lifted VB arithmetic returns
    ''' Nothing when either operand is Nothing: with packingUnit 2 and quantityPerPackingUnit 10 a
    ''' product gives 20, but with packingUnit Nothing it gives Nothing. Check HasValue before
    ''' combining them.
    ''' </summary>
    Private packingUnitField As System.Nullable(Of Integer)
    
    Private quantityField As System.Nullable(Of Integer)
    
    Private quantityPerPackingUnitField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write Nothing as an element marked xsi:nil instead of
    ''' omitting it, and read such an element back as Nothing; every property below that carries
    ''' this attribute behaves the same way.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property accessoryArticleId() As System.Nullable(Of Long)
        Get
            ' Returns the stored field unchanged; no default is substituted, so a member never set
            ' remains Nothing.
            Return Me.accessoryArticleIdField
        End Get
        Set
            ' The setter stores any value, including Nothing, with no range or format check.
            Me.accessoryArticleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property accessoryArticleName() As String
        Get
            Return Me.accessoryArticleNameField
        End Get
        Set
            Me.accessoryArticleNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property accessoryLinkId() As System.Nullable(Of Long)
        Get
            Return Me.accessoryLinkIdField
        End Get
        Set
            Me.accessoryLinkIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleAddName() As String
        Get
            Return Me.articleAddNameField
        End Get
        Set
            Me.articleAddNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleListNo() As System.Nullable(Of Integer)
        Get
            Return Me.articleListNoField
        End Get
        Set
            Me.articleListNoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleName() As String
        Get
            Return Me.articleNameField
        End Get
        Set
            Me.articleNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNo() As String
        Get
            Return Me.articleNoField
        End Get
        Set
            Me.articleNoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleState() As System.Nullable(Of Long)
        Get
            Return Me.articleStateField
        End Get
        Set
            Me.articleStateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleStateName() As String
        Get
            Return Me.articleStateNameField
        End Get
        Set
            Me.articleStateNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandName() As String
        Get
            Return Me.brandNameField
        End Get
        Set
            Me.brandNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As System.Nullable(Of Long)
        Get
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId() As System.Nullable(Of Long)
        Get
            Return Me.genericArticleIdField
        End Get
        Set
            Me.genericArticleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleName() As String
        Get
            Return Me.genericArticleNameField
        End Get
        Set
            Me.genericArticleNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasAxleLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAxleLinkField
        End Get
        Set
            Me.hasAxleLinkField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasDocuments() As System.Nullable(Of Boolean)
        Get
            Return Me.hasDocumentsField
        End Get
        Set
            Me.hasDocumentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasMarkLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMarkLinkField
        End Get
        Set
            Me.hasMarkLinkField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasMotorLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasMotorLinkField
        End Get
        Set
            Me.hasMotorLinkField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasOEN() As System.Nullable(Of Boolean)
        Get
            Return Me.hasOENField
        End Get
        Set
            Me.hasOENField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasPartList() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPartListField
        End Get
        Set
            Me.hasPartListField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasPrices() As System.Nullable(Of Boolean)
        Get
            Return Me.hasPricesField
        End Get
        Set
            Me.hasPricesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasSecurityInfo() As System.Nullable(Of Boolean)
        Get
            Return Me.hasSecurityInfoField
        End Get
        Set
            Me.hasSecurityInfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasVehicleLink() As System.Nullable(Of Boolean)
        Get
            Return Me.hasVehicleLinkField
        End Get
        Set
            Me.hasVehicleLinkField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property packingUnit() As System.Nullable(Of Integer)
        Get
            Return Me.packingUnitField
        End Get
        Set
            Me.packingUnitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantity() As System.Nullable(Of Integer)
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryImmediateAttributsRecord
    
    ''' <summary>
    ''' Like the record above, every member here is optional on the wire, so any mix of present and
    ''' nil attribute values can come back.
    ''' </summary>
    Private attrBlockNoField As System.Nullable(Of Long)
    
    Private attrIdField As System.Nullable(Of Long)
    
    Private attrIsConditionalField As System.Nullable(Of Boolean)
    
    Private attrIsIntervalField As System.Nullable(Of Boolean)
    
    Private attrNameField As String
    
    Private attrShortNameField As String
    
    ''' <summary>
    ''' attrSuccessorId is just another stored Long?; nothing resolves it to a record whose attrId
    ''' matches, so following any chain of records is the caller's job.
    ''' </summary>
    Private attrSuccessorIdField As System.Nullable(Of Long)
    
    Private attrTypeField As String
    
    Private attrUnitField As String
    
    ''' <summary>
    ''' attrValue is kept as text whatever attrType says; no parsing happens here, so numeric values
    ''' must be converted by the caller, with a culture-aware parse if the text may contain decimal
    ''' separators.
    ''' </summary>
    Private attrValueField As String
    
    ''' <summary>
    ''' A plain stored flag; records with and without it set share the same Seq array without being
    ''' split or ordered.
    ''' </summary>
    Private isAccessoryAttrField As System.Nullable(Of Boolean)
    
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property isAccessoryAttr() As System.Nullable(Of Boolean)
        Get
            Return Me.isAccessoryAttrField
        End Get
        Set
            Me.isAccessoryAttrField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryImmediateAttributsRecordSeq
    
    ''' <summary>
    ''' The array and empty travel as separate elements and nothing ties them together. empty can be
    ''' False while array is Nothing or has zero length, so loop only after checking that array
    ''' IsNot Nothing.
    ''' </summary>
    Private arrayField() As ArticleAccessoryImmediateAttributsRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleAccessoryImmediateAttributsRecord()
        Get
            ' Returns the field's own array reference, not a copy, so changing elements through
            ' the returned array changes this object.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' empty has no IsNullable attribute and is a plain Boolean, so it is always written, and it
    ''' stays False when a reply lacks the element.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryList4Record
    
    ''' <summary>
    ''' Pairs one accessory's attribute list with its detail record. Either can be Nothing after a
    ''' nil element, so check both before reaching into accessoryDetails or
    ''' accessoryAttributs.array.
    ''' </summary>
    Private accessoryAttributsField As ArticleAccessoryImmediateAttributsRecordSeq
    
    Private accessoryDetailsField As ArticleAccessoryList3Record
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property accessoryAttributs() As ArticleAccessoryImmediateAttributsRecordSeq
        Get
            ' Both properties return the nested objects by reference; modifying them edits this
            ' record's data in place.
            Return Me.accessoryAttributsField
        End Get
        Set
            Me.accessoryAttributsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property accessoryDetails() As ArticleAccessoryList3Record
        Get
            Return Me.accessoryDetailsField
        End Get
        Set
            Me.accessoryDetailsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryList4RecordSeq
    
    ''' <summary>
    ''' The same array-plus-flag shape as the attribute Seq above, but one level up: each element
    ''' bundles details and attributes for one accessory.
    ''' </summary>
    Private arrayField() As ArticleAccessoryList4Record
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleAccessoryList4Record()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    Public Property empty() As Boolean
        Get
            ' As in every Seq here, this flag is not recomputed when array changes; setting array
            ' leaves empty as it was.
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
Public Class ArticleAccessoryList4Response
    
    ''' <summary>
    ''' data can be nil while status and statusText are still present, so a reply with no records
    ''' still reports a status.
    ''' </summary>
    Private dataField As ArticleAccessoryList4RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleAccessoryList4RecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' status is a non-nullable Integer without IsNullable, so it is always serialized and reads as
    ''' 0 when missing; no code here relates it to whether data is Nothing, so check both.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleAccessoryListRequest
    
    ''' <summary>
    ''' articleId and provider are plain value types without IsNullable, so they are always sent, as
    ''' 0 if never set. The Nullable members are sent as nil when unset.
    ''' </summary>
    Private articleIdField As Long
    
    Private articleLinkIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' country and lang are free strings with no format check; a Nothing value is sent as a nil
    ''' element.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' linkingTargetType is free text, not checked against any fixed set, so whatever string is set
    ''' reaches the service unchanged alongside linkingTargetId.
    ''' </summary>
    Private linkingTargetTypeField As String
    
    Private manuIdField As System.Nullable(Of Long)
    
    Private modIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' priceDate is an Integer? stored without validation; the number set here is the number sent,
    ''' and Nothing goes out as nil.
    ''' </summary>
    Private priceDateField As System.Nullable(Of Integer)
    
    Private providerField As Integer
    
    ''' <summary>
    ''' Because this is a plain Long, forgetting to assign it still produces a valid-looking request
    ''' carrying 0.
    ''' </summary>
    Public Property articleId() As Long
        Get
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkId() As System.Nullable(Of Long)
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetId() As System.Nullable(Of Long)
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
    Public Property modId() As System.Nullable(Of Long)
        Get
            Return Me.modIdField
        End Get
        Set
            Me.modIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceDate() As System.Nullable(Of Integer)
        Get
            Return Me.priceDateField
        End Get
        Set
            Me.priceDateField = value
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
Public Class ArticleHasAccessoryListRecord
    
    ''' <summary>
    ''' Each record in this reply holds only one optional identifier, which can be nil like every
    ''' nullable member here.
    ''' </summary>
    Private articleAccessoryIdField As System.Nullable(Of Long)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleAccessoryId() As System.Nullable(Of Long)
        Get
            Return Me.articleAccessoryIdField
        End Get
        Set
            Me.articleAccessoryIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleHasAccessoryListRecordSeq
    
    ''' <summary>
    ''' Read this array with the same checks as the other Seq classes: array can be Nothing
    ''' regardless of the empty flag.
    ''' </summary>
    Private arrayField() As ArticleHasAccessoryListRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleHasAccessoryListRecord()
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
Public Class ArticleHasAccessoryListResponse
    
    ''' <summary>
    ''' Same response shape as the accessory list: nil-able data, always-present status and a
    ''' nil-able statusText.
    ''' </summary>
    Private dataField As ArticleHasAccessoryListRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleHasAccessoryListRecordSeq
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
Public Class ArticleHasAccessoryListRequest
    
    ''' <summary>
    ''' articleId, provider and universalFlag are non-nullable, so they are always sent;
    ''' universalFlag goes out as False unless set. The four Nullable ids are sent as nil when left
    ''' unset.
    ''' </summary>
    Private articleIdField As Long
    
    Private carIdField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private manuIdField As System.Nullable(Of Long)
    
    Private modelIdField As System.Nullable(Of Long)
    
    Private motorIdField As System.Nullable(Of Long)
    
    Private providerField As Integer
    
    ''' <summary>
    ''' A plain Boolean has no "unset" state, so a request cannot leave this flag out; it is always
    ''' True or False on the wire.
    ''' </summary>
    Private universalFlagField As Boolean
    
    Public Property articleId() As Long
        Get
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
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
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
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
    Public Property modelId() As System.Nullable(Of Long)
        Get
            Return Me.modelIdField
        End Get
        Set
            Me.modelIdField = value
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
    
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    Public Property universalFlag() As Boolean
        Get
            Return Me.universalFlagField
        End Get
        Set
            Me.universalFlagField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsByDocIdResponse
    
    ''' <summary>
    ''' The data element wraps document records; as elsewhere, status is always present and data may
    ''' be Nothing.
    ''' </summary>
    Private dataField As ArticleDocumentsByDocIdRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleDocumentsByDocIdRecordSeq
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
Public Class ArticleDocumentsByDocIdRecordSeq
    
    ''' <summary>
    ''' Each element is one document record; the array may hold several or be absent, independent of
    ''' empty.
    ''' </summary>
    Private arrayField() As ArticleDocumentsByDocIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleDocumentsByDocIdRecord()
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
Public Class ArticleDocumentsByDocIdRecord
    
    ''' <summary>
    ''' The whole document body is held in this array once deserialized, so a large file occupies
    ''' that much memory at once.
    ''' </summary>
    Private docDataField() As Byte
    
    Private docFileTypeField As String
    
    Private docIdField As String
    
    ''' <summary>
    ''' DataType base64Binary makes XmlSerializer encode the bytes as base64 text, which takes four
    ''' characters per three bytes; for example, a 3,000-byte file travels as 4,000 characters, and
    ''' a nil element yields Nothing rather than an empty array.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public Property docData() As Byte()
        Get
            Return Me.docDataField
        End Get
        Set
            Me.docDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The file type arrives as text next to the bytes; nothing here checks that it matches the
    ''' data's actual content.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docFileType() As String
        Get
            Return Me.docFileTypeField
        End Get
        Set
            Me.docFileTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docId() As String
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsByDocIdRequest
    
    ''' <summary>
    ''' docId is a nil-able string, while provider and thumbFlag are plain value types that are
    ''' always sent, as 0 and False if never set.
    ''' </summary>
    Private docIdField As String
    
    Private providerField As Integer
    
    Private thumbFlagField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docId() As String
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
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
    
    ''' <summary>
    ''' thumbFlag has no nil state, so every request states it explicitly; leaving it unset is the
    ''' same as sending False.
    ''' </summary>
    Public Property thumbFlag() As Boolean
        Get
            Return Me.thumbFlagField
        End Get
        Set
            Me.thumbFlagField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CoordinatesByArticleDocumentResponse
    
    ''' <summary>
    ''' Same three-part response shape as the others: an array wrapper that may be Nothing, plus a
    ''' status and its text.
    ''' </summary>
    Private dataField As CoordinatesByArticleDocumentRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CoordinatesByArticleDocumentRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' status reads as 0 when the element is missing, because a plain Integer has no nil state.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CoordinatesByArticleDocumentRecordSeq
    
    ''' <summary>
    ''' Holds the coordinate records for this reply; check for Nothing before iterating, whatever
    ''' empty says.
    ''' </summary>
    Private arrayField() As CoordinatesByArticleDocumentRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CoordinatesByArticleDocumentRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every empty flag here, it is not kept in step with array and defaults to False when
    ''' absent.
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
