' Defines plain data classes that carry requests and responses for article-related SOAP calls:
' thumbnails by article id, filtering articles by criteria value intervals, document coordinates,
' article documents and CSG document data. Every property is a direct get/set over a private
' backing field with no validation. The classes only give data a shape that the XML serializer
' reads and writes through their SoapType and SoapElement attributes. Requests hold scalar inputs,
' and each response wraps a status code, a status text and a data sequence whose array holds
' record objects, some of which hold further sequences. Option Strict Off permits implicit
' narrowing conversions and late binding anywhere in the file, though the shown members use only
' exact types.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Wraps the thumbnail records of a response as an array plus a separate empty flag. Serializable
''' also lets runtime serialization copy the private fields, and DebuggerStepThrough makes the
''' debugger step over these accessors. SoapType sets no type name, so the XML type name is the
''' class name itself. Renaming the class or changing its namespace changes the wire type the
''' serializer expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ThumbnailByArticleIdRecordSeq
    
    ''' <summary>
    ''' The getter hands out this very array, not a copy, so changing elements through the array
    ''' property changes this object's data. It stays Nothing until it is set or deserialized.
    ''' </summary>
    Private arrayField() As ThumbnailByArticleIdRecord
    
    ''' <summary>
    ''' Not derived from arrayField. A new instance has empty False and array Nothing, and setting
    ''' array leaves empty unchanged. Readers should therefore test array for Nothing and check its
    ''' length rather than rely on empty alone.
    ''' </summary>
    Private emptyField As Boolean
    
    ''' <summary>
    ''' IsNullable makes a Nothing array serialize as a nil element instead of being left out, so
    ''' the element is present in the XML either way.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ThumbnailByArticleIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Stores the caller's array reference as given, so later edits to that array's
            ' elements by the caller show up here too.
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean with no SoapElement attribute is always written, as False when never set, so the
    ''' receiver cannot tell unset from false.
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
''' One thumbnail entry: a document id and a file name as strings plus an optional numeric type id.
''' All three members are optional in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ThumbnailByArticleIdRecord
    
    Private thumbDocIdField As String
    
    Private thumbFileNameField As String
    
    ''' <summary>
    ''' Nullable so that a missing type id stays Nothing instead of turning into 0. Code that needs
    ''' a plain Long must test HasValue first, because reading Value of an empty Nullable throws
    ''' InvalidOperationException.
    ''' </summary>
    Private thumbTypeIdField As System.Nullable(Of Long)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property thumbDocId() As String
        Get
            Return Me.thumbDocIdField
        End Get
        Set
            Me.thumbDocIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property thumbFileName() As String
        Get
            Return Me.thumbFileNameField
        End Get
        Set
            Me.thumbFileNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable, Nothing is written as a nil element, while a value such as 3 is written as
    ''' the number 3.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property thumbTypeId() As System.Nullable(Of Long)
        Get
            Return Me.thumbTypeIdField
        End Get
        Set
            Me.thumbTypeIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply shape for the thumbnail lookup: data carries the records, and status with statusText carry
''' the outcome. Nothing in the class links status to data, so a caller must decide from status
''' itself whether data is meaningful.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ThumbnailByArticleIdResponse
    
    ''' <summary>
    ''' Starts as Nothing and is filled only by the setter or the deserializer. Callers must test it
    ''' before walking data.array.
    ''' </summary>
    Private dataField As ThumbnailByArticleIdRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ThumbnailByArticleIdRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An Integer without IsNullable is always serialized, and it reads 0 when never set.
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
''' Input for the thumbnail lookup: an article id and a provider number. Both are plain value types,
''' so both are always sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ThumbnailByArticleIdRequest
    
    ''' <summary>
    ''' Long, not Nullable, so an unset request sends 0 rather than omitting the id. Callers must
    ''' set it explicitly.
    ''' </summary>
    Private articleIdField As Long
    
    ''' <summary>
    ''' Defaults to 0 and is sent as 0 when the caller forgets to set it, the same as every provider
    ''' field in these request classes.
    ''' </summary>
    Private providerField As Integer
    
    Public Property articleId() As Long
        Get
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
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
''' Request for filtering articles by a criteria value interval, with the article ids and link ids
''' carried as single strings. It mirrors CriteriaFilterArticlesByValuesIntervalStringListRequest
''' field for field, except that those two members are StringList objects there. Code that builds
''' either form must fill the same set of other fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalSingleRequest
    
    ''' <summary>
    ''' A single String, not a list. This class does not decide how several ids are packed into it
    ''' and stores whatever is assigned.
    ''' </summary>
    Private articleIdsField As String
    
    Private articleLinkIdsField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' The two criteria ids are independent. Either can be Nothing, and Nothing serializes as nil
    ''' rather than as 0.
    ''' </summary>
    Private criteriaIdField As System.Nullable(Of Long)
    
    Private criteriaId2Field As System.Nullable(Of Long)
    
    ''' <summary>
    ''' A plain Boolean, so False is sent whenever the caller leaves it unset. There is no way to
    ''' send it as absent.
    ''' </summary>
    Private flagDateField As Boolean
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' The two interval values are kept as strings, so no numeric or date parsing or ordering check
    ''' happens here. A value1 larger than value2 is stored and sent unchanged.
    ''' </summary>
    Private value1Field As String
    
    Private value2Field As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleIds() As String
        Get
            Return Me.articleIdsField
        End Get
        Set
            Me.articleIdsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkIds() As String
        Get
            Return Me.articleLinkIdsField
        End Get
        Set
            Me.articleLinkIdsField = value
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
    Public Property criteriaId() As System.Nullable(Of Long)
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property criteriaId2() As System.Nullable(Of Long)
        Get
            Return Me.criteriaId2Field
        End Get
        Set
            Me.criteriaId2Field = value
        End Set
    End Property
    
    Public Property flagDate() As Boolean
        Get
            Return Me.flagDateField
        End Get
        Set
            Me.flagDateField = value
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
    Public Property linkingTargetType() As String
        Get
            Return Me.linkingTargetTypeField
        End Get
        Set
            Me.linkingTargetTypeField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property value1() As String
        Get
            Return Me.value1Field
        End Get
        Set
            Me.value1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property value2() As String
        Get
            Return Me.value2Field
        End Get
        Set
            Me.value2Field = value
        End Set
    End Property
End Class

''' <summary>
''' The same filter request as the single-string form, except that articleIds and articleLinkIds are
''' StringList objects, each carrying an array and an empty flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalStringListRequest
    
    ''' <summary>
    ''' Holds a reference to the caller's StringList, so changing that list after assignment changes
    ''' what this request sends.
    ''' </summary>
    Private articleIdsField As StringList
    
    ''' <summary>
    ''' May be Nothing while articleIds is set, or the reverse. Nothing in the class requires either
    ''' one.
    ''' </summary>
    Private articleLinkIdsField As StringList
    
    Private countryField As String
    
    Private criteriaIdField As System.Nullable(Of Long)
    
    Private criteriaId2Field As System.Nullable(Of Long)
    
    Private flagDateField As Boolean
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' The interval values stay plain strings here too, so both request forms take the same value
    ''' text.
    ''' </summary>
    Private value1Field As String
    
    Private value2Field As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleIds() As StringList
        Get
            Return Me.articleIdsField
        End Get
        Set
            Me.articleIdsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkIds() As StringList
        Get
            Return Me.articleLinkIdsField
        End Get
        Set
            Me.articleLinkIdsField = value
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
    Public Property criteriaId() As System.Nullable(Of Long)
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property criteriaId2() As System.Nullable(Of Long)
        Get
            Return Me.criteriaId2Field
        End Get
        Set
            Me.criteriaId2Field = value
        End Set
    End Property
    
    Public Property flagDate() As Boolean
        Get
            Return Me.flagDateField
        End Get
        Set
            Me.flagDateField = value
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
    Public Property linkingTargetType() As String
        Get
            Return Me.linkingTargetTypeField
        End Get
        Set
            Me.linkingTargetTypeField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property value1() As String
        Get
            Return Me.value1Field
        End Get
        Set
            Me.value1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property value2() As String
        Get
            Return Me.value2Field
        End Get
        Set
            Me.value2Field = value
        End Set
    End Property
End Class

''' <summary>
''' String array wrapper with the same array-plus-empty layout as the record sequences. Its SoapType
''' namespace differs from that of every other class in this file, so it maps to an XML type in a
''' different namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net")>  _
Public Class StringList
    
    ''' <summary>
    ''' Individual entries can be Nothing, because the class never checks the elements.
    ''' </summary>
    Private arrayField() As String
    
    ''' <summary>
    ''' Independent of array, as in the record sequences. For example, an array of two ids with
    ''' empty True is storable and is sent exactly as set.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As String()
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
''' One result of the interval filter: an article id and an article link id, each optional.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalRecord
    
    ''' <summary>
    ''' Both ids are Nullable(Of Long), so a record may carry one without the other. Test HasValue
    ''' on each before use.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    Private articleLinkIdField As System.Nullable(Of Long)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleId() As System.Nullable(Of Long)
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
End Class

''' <summary>
''' One coordinate entry tied to an article document: a number and subNumber, a type, the part
''' article id and link id it refers to, and two x and two y values. All nine members are optional
''' and nothing relates them, so the class neither requires x1Value to be below x2Value nor requires
''' any pair to be present.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CoordinatesByArticleDocumentRecord
    
    ''' <summary>
    ''' Integer, unlike the Long coordinate values, so a number taken from a Long must fit the
    ''' Integer range. With Option Strict Off, an implicit narrowing assignment compiles and throws
    ''' OverflowException at run time when the value is too large.
    ''' </summary>
    Private numberField As System.Nullable(Of Integer)
    
    Private partArticleIdField As System.Nullable(Of Long)
    
    Private partArticleLinkIdField As System.Nullable(Of Long)
    
    Private subNumberField As System.Nullable(Of Integer)
    
    Private typeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The coordinate values are whole numbers held in Long. Any derived size must handle Nothing,
    ''' because Visual Basic's lifted arithmetic propagates it. With x1Value 10 and x2Value 40,
    ''' x2Value - x1Value is 30, but with x1Value Nothing the same expression is Nothing.
    ''' </summary>
    Private x1ValueField As System.Nullable(Of Long)
    
    Private x2ValueField As System.Nullable(Of Long)
    
    Private y1ValueField As System.Nullable(Of Long)
    
    Private y2ValueField As System.Nullable(Of Long)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property number() As System.Nullable(Of Integer)
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property partArticleId() As System.Nullable(Of Long)
        Get
            Return Me.partArticleIdField
        End Get
        Set
            Me.partArticleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property partArticleLinkId() As System.Nullable(Of Long)
        Get
            Return Me.partArticleLinkIdField
        End Get
        Set
            Me.partArticleLinkIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property subNumber() As System.Nullable(Of Integer)
        Get
            Return Me.subNumberField
        End Get
        Set
            Me.subNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the reserved word Type so that the member can keep the name type. The
    ''' serializer still uses type as the element name.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property [type]() As System.Nullable(Of Integer)
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property x1Value() As System.Nullable(Of Long)
        Get
            Return Me.x1ValueField
        End Get
        Set
            Me.x1ValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property x2Value() As System.Nullable(Of Long)
        Get
            Return Me.x2ValueField
        End Get
        Set
            Me.x2ValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property y1Value() As System.Nullable(Of Long)
        Get
            Return Me.y1ValueField
        End Get
        Set
            Me.y1ValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property y2Value() As System.Nullable(Of Long)
        Get
            Return Me.y2ValueField
        End Get
        Set
            Me.y2ValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Input for the coordinate lookup: a csgId and a provider. Both are non-nullable, so both are
''' always sent and read 0 when unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CoordinatesByArticleDocumentRequest
    
    ''' <summary>
    ''' A plain Long here, while CsgDocumentsByArticleIdRecord.csgId is Nullable. A value taken from
    ''' that record has to be checked with HasValue before it is assigned here.
    ''' </summary>
    Private csgIdField As Long
    
    Private providerField As Integer
    
    Public Property csgId() As Long
        Get
            Return Me.csgIdField
        End Get
        Set
            Me.csgIdField = value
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
''' Array-plus-empty wrapper for ArticleDocumentsRecord items, with the same independent empty flag
''' as the other sequences.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsRecordSeq
    
    ''' <summary>
    ''' Element order is kept as stored, because the class neither sorts nor deduplicates.
    ''' </summary>
    Private arrayField() As ArticleDocumentsRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleDocumentsRecord()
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
''' Describes one document attached to an article: its string id, file name, file type name,
''' optional link id, text, optional type id and type name. Every member may be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsRecord
    
    Private docFileNameField As String
    
    Private docFileTypeNameField As String
    
    ''' <summary>
    ''' The document id is a String here, while docLinkId and docTypeId are Nullable(Of Long), so
    ''' ids from this record are not directly comparable without conversion.
    ''' </summary>
    Private docIdField As String
    
    Private docLinkIdField As System.Nullable(Of Long)
    
    Private docTextField As String
    
    ''' <summary>
    ''' The same numeric type as ArticleDocumentsRequest.docTypeId, so a value read here can be
    ''' passed back into a request unchanged, including Nothing.
    ''' </summary>
    Private docTypeIdField As System.Nullable(Of Long)
    
    Private docTypeNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docFileName() As String
        Get
            Return Me.docFileNameField
        End Get
        Set
            Me.docFileNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docFileTypeName() As String
        Get
            Return Me.docFileTypeNameField
        End Get
        Set
            Me.docFileTypeNameField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docLinkId() As System.Nullable(Of Long)
        Get
            Return Me.docLinkIdField
        End Get
        Set
            Me.docLinkIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docText() As String
        Get
            Return Me.docTextField
        End Get
        Set
            Me.docTextField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docTypeId() As System.Nullable(Of Long)
        Get
            Return Me.docTypeIdField
        End Get
        Set
            Me.docTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property docTypeName() As String
        Get
            Return Me.docTypeNameField
        End Get
        Set
            Me.docTypeNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Array-plus-empty wrapper for the combined CSG document records returned in
''' CsgDocumentDataByArticleId2Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentDataByArticleId2RecordSeq
    
    ''' <summary>
    ''' Each element can itself be Nothing, and so can each of its three parts, so a full walk
    ''' checks every level.
    ''' </summary>
    Private arrayField() As CsgDocumentDataByArticleId2Record
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CsgDocumentDataByArticleId2Record()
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
''' Bundles three pieces for one document: the document record itself, a sequence of part-list
''' entries and a sequence of coordinate records. Each is a separate reference that may be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentDataByArticleId2Record
    
    Private articleDocField As ArticleDocumentsByDocIdRecord
    
    ''' <summary>
    ''' The part list and coordinate list are independent sequences, and nothing in the class makes
    ''' their lengths or orders match.
    ''' </summary>
    Private articleParSeqField As ArticlePartList2RecordSeq
    
    Private coSeqField As CoordinatesByArticleDocumentRecordSeq
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleDoc() As ArticleDocumentsByDocIdRecord
        Get
            Return Me.articleDocField
        End Get
        Set
            Me.articleDocField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleParSeq() As ArticlePartList2RecordSeq
        Get
            Return Me.articleParSeqField
        End Get
        Set
            Me.articleParSeqField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property coSeq() As CoordinatesByArticleDocumentRecordSeq
        Get
            Return Me.coSeqField
        End Get
        Set
            Me.coSeqField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply with the same data, status and statusText shape as the other responses, carrying the
''' combined document records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentDataByArticleId2Response
    
    ''' <summary>
    ''' The path to a coordinate record is data.array(i).coSeq, and each step along it can be
    ''' Nothing.
    ''' </summary>
    Private dataField As CsgDocumentDataByArticleId2RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CsgDocumentDataByArticleId2RecordSeq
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
''' Input for the CSG document data lookup. Only articleId, articlePartList and provider are plain
''' value types and are always sent. The link id, linking target id, country, lang and linking
''' target type are optional.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentDataByArticleIdRequest
    
    Private articleIdField As Long
    
    Private articleLinkIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Defaults to False, and False is what gets sent unless the caller sets it to True.
    ''' </summary>
    Private articlePartListField As Boolean
    
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Optional and independent of linkingTargetType, so the class accepts a type with no id or an
    ''' id with no type.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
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
    
    Public Property articlePartList() As Boolean
        Get
            Return Me.articlePartListField
        End Get
        Set
            Me.articlePartListField = value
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
''' Array-plus-empty wrapper for the CSG document list entries, with empty not derived from the
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentsByArticleIdRecordSeq
    
    Private arrayField() As CsgDocumentsByArticleIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CsgDocumentsByArticleIdRecord()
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
''' One CSG document entry: a string document id, a file name and an optional numeric csgId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentsByArticleIdRecord
    
    Private csgDocIdField As String
    
    Private csgFileNameField As String
    
    ''' <summary>
    ''' Nullable here but a plain Long in CoordinatesByArticleDocumentRequest.csgId. Passing it on
    ''' needs a HasValue check, because reading Value when it is Nothing throws
    ''' InvalidOperationException.
    ''' </summary>
    Private csgIdField As System.Nullable(Of Long)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property csgDocId() As String
        Get
            Return Me.csgDocIdField
        End Get
        Set
            Me.csgDocIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property csgFileName() As String
        Get
            Return Me.csgFileNameField
        End Get
        Set
            Me.csgFileNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property csgId() As System.Nullable(Of Long)
        Get
            Return Me.csgIdField
        End Get
        Set
            Me.csgIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply for the CSG document list, shaped like the other responses, with data holding a
''' CsgDocumentsByArticleIdRecordSeq.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentsByArticleIdResponse
    
    Private dataField As CsgDocumentsByArticleIdRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CsgDocumentsByArticleIdRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always serialized and 0 until set, so a 0 read from an object that was never filled looks
    ''' the same as a received 0.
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
''' Input for the CSG document list. The article id and provider are always sent, while country and
''' lang are optional strings written as nil when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CsgDocumentsByArticleIdRequest
    
    Private articleIdField As Long
    
    Private countryField As String
    
    Private langField As String
    
    Private providerField As Integer
    
    Public Property articleId() As Long
        Get
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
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
''' Reply for article documents, with data holding an ArticleDocumentsRecordSeq.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsResponse
    
    Private dataField As ArticleDocumentsRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleDocumentsRecordSeq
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
''' Input for the article document lookup. docTypeId and articleLinkId are optional, so when either
''' is Nothing it is sent as nil rather than as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDocumentsRequest
    
    Private articleIdField As Long
    
    Private articleLinkIdField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private docTypeIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' Sent as 0 when unset, unlike articleLinkId, which can be omitted as nil.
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
    Public Property docTypeId() As System.Nullable(Of Long)
        Get
            Return Me.docTypeIdField
        End Get
        Set
            Me.docTypeIdField = value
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
