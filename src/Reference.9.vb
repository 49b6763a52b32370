' Data classes that carry the records of a SOAP-encoded web service through
' System.Xml.Serialization. Each record class holds independent nullable values. Each matching Seq
' class wraps an array of those records together with a separate empty flag. Values move only by
' property get and set: no class validates, converts or links its fields, so what a caller assigns
' is exactly what the serializer writes, and what the serializer reads is what a caller gets back.
' Every type uses the same SOAP namespace, which has to match the service's namespace for incoming
' elements to bind to these classes. Option Strict On forbids implicit narrowing, so putting a
' Long into an Integer? property needs an explicit CInt.
Option Strict On
Option Explicit On



''' <summary>
''' Wraps an array of UsageNumbersRecord as one SOAP-encoded type. SoapTypeAttribute has no
''' TypeName, so the class name itself becomes the XML type name, and renaming the class changes
''' what goes over the wire. Serializable allows runtime serialization of the private fields, and
''' DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class UsageNumbersRecordSeq
    
    ''' <summary>
    ''' Holds the records exactly as assigned. Nothing and a zero-length array are different states
    ''' here, and the property's IsNullable setting decides how Nothing is written.
    ''' </summary>
    Private arrayField() As UsageNumbersRecord
    
    ''' <summary>
    ''' Starts as False and changes only through the empty property. Nothing derives it from
    ''' arrayField, so any agreement between the two comes from whoever fills the object.
    ''' </summary>
    Private emptyField As Boolean
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing array go out as an element flagged null instead of being
    ''' left out, so the receiver can tell a null list from a list with no entries.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As UsageNumbersRecord()
        Get
            ' Returns the stored array reference itself, so changing an element of the returned
            ' array also changes this object's contents.
            Return Me.arrayField
        End Get
        Set
            ' Stores the caller's reference without checking it; empty keeps whatever value it had
            ' before.
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Carries no SoapElementAttribute, and a Boolean cannot be Nothing, so it is written as a
    ''' plain value; a flag that was never set goes out as False.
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
''' Pairs a nullable article id with a number string. Either, both or neither may be set, because no
''' member depends on another. ReplacedByNumbersRecord has the same shape but is a separate SOAP
''' type, so an instance of one cannot be passed where the other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ReplacedNumbersRecord
    
    ''' <summary>
    ''' Nothing when the element arrived null. Check HasValue before reading Value, since Value
    ''' throws InvalidOperationException on an empty Long?.
    ''' </summary>
    Private replaceArticleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Plain reference string; Nothing is written as a null element because of the attribute on its
    ''' property.
    ''' </summary>
    Private replaceNumberField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property replaceArticleId() As System.Nullable(Of Long)
        Get
            ' Returns the Long? as stored. A missing id stays Nothing here and is never turned
            ' into 0.
            Return Me.replaceArticleIdField
        End Get
        Set
            Me.replaceArticleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property replaceNumber() As String
        Get
            Return Me.replaceNumberField
        End Get
        Set
            Me.replaceNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Seq wrapper for ReplacedNumbersRecord. It follows the same rule as the other Seq classes: array
''' and empty are stored side by side and never updated from each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ReplacedNumbersRecordSeq
    
    ''' <summary>
    ''' An array of Nothing entries is allowed too; elements are not checked, so a reader should
    ''' test each record for Nothing before touching its members.
    ''' </summary>
    Private arrayField() As ReplacedNumbersRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ReplacedNumbersRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of array. An instance may hold records while reporting True, or hold Nothing
    ''' while reporting False, depending only on what was assigned.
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
''' Same two members as ReplacedNumbersRecord, kept as a distinct class. SoapTypeAttribute names the
''' type after the class, so the two records map to different XML types in the shared namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ReplacedByNumbersRecord
    
    ''' <summary>
    ''' Nullable id. Comparing two of these with = in VB gives Nothing when either side is Nothing,
    ''' and an If on that result takes the False branch.
    ''' </summary>
    Private replaceArticleIdField As System.Nullable(Of Long)
    
    Private replaceNumberField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property replaceArticleId() As System.Nullable(Of Long)
        Get
            Return Me.replaceArticleIdField
        End Get
        Set
            Me.replaceArticleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property replaceNumber() As String
        Get
            Return Me.replaceNumberField
        End Get
        Set
            Me.replaceNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Seq wrapper for ReplacedByNumbersRecord, with the same independent array and empty members as
''' the other wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ReplacedByNumbersRecordSeq
    
    ''' <summary>
    ''' Exposed through the array property as the same reference, with no copy, so any change a
    ''' holder makes is visible to every other holder.
    ''' </summary>
    Private arrayField() As ReplacedByNumbersRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ReplacedByNumbersRecord()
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
''' Carries four independent nullable values. The class applies no ordering of its own: sortNumber
''' is only carried, so any sorting by it happens in the code that reads the records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleOENumbersRecord
    
    ''' <summary>
    ''' Integer? limits the value to the Int32 range; a wider number in the incoming XML cannot be
    ''' stored in this field.
    ''' </summary>
    Private blockNumberField As System.Nullable(Of Integer)
    
    Private brandNameField As String
    
    ''' <summary>
    ''' Kept as text, so the number keeps every character as received; no trimming or normalising
    ''' happens here.
    ''' </summary>
    Private oeNumberField As String
    
    ''' <summary>
    ''' When sorting on this value, a record without one needs its own rule. For example, with 3 on
    ''' one side and Nothing on the other, 3 &lt; Nothing yields Nothing, which If treats as False
    ''' both ways round.
    ''' </summary>
    Private sortNumberField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property blockNumber() As System.Nullable(Of Integer)
        Get
            Return Me.blockNumberField
        End Get
        Set
            Me.blockNumberField = value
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
    Public Property oeNumber() As String
        Get
            Return Me.oeNumberField
        End Get
        Set
            Me.oeNumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sortNumber() As System.Nullable(Of Integer)
        Get
            Return Me.sortNumberField
        End Get
        Set
            Me.sortNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Seq wrapper for ArticleOENumbersRecord. Record order in the array is whatever the deserializer
''' or the caller put there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleOENumbersRecordSeq
    
    Private arrayField() As ArticleOENumbersRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleOENumbersRecord()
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
''' Carries eleven nullable price values with no checks between them. Nothing here ensures that
''' validDateFrom comes before validDateTo, that each id agrees with its name, or that currency is
''' set whenever price is.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePricesNormalAustauschRecord
    
    Private currencyField As String
    
    ''' <summary>
    ''' Tri-state flag: True, False or Nothing. An If on a Nothing Boolean? takes the False branch,
    ''' so code that must treat an unknown value differently should test HasValue first.
    ''' </summary>
    Private hasLessDiscountField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Stored as a whole Integer exactly as received; the class does no scaling, rounding or
    ''' currency handling.
    ''' </summary>
    Private priceField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The id and its name are two separate members, both nullable, so one can arrive without the
    ''' other.
    ''' </summary>
    Private priceTypeIdField As System.Nullable(Of Long)
    
    Private priceTypeNameField As String
    
    ''' <summary>
    ''' Declared Long?, while quantityUnitId further down is a String, so comparing the two kinds of
    ''' unit id needs an explicit conversion under Option Strict.
    ''' </summary>
    Private priceUnitIdField As System.Nullable(Of Long)
    
    Private priceUnitNameField As String
    
    ''' <summary>
    ''' A String rather than a number, so the id keeps its exact text form.
    ''' </summary>
    Private quantityUnitIdField As String
    
    Private quantityUnitNameField As String
    
    ''' <summary>
    ''' Integer? with no date type or parsing applied; the class does not interpret the number.
    ''' </summary>
    Private validDateFromField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Compared against validDateFrom, a Nothing on either side makes the comparison Nothing rather
    ''' than True or False.
    ''' </summary>
    Private validDateToField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property currency() As String
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property hasLessDiscount() As System.Nullable(Of Boolean)
        Get
            Return Me.hasLessDiscountField
        End Get
        Set
            Me.hasLessDiscountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property price() As System.Nullable(Of Integer)
        Get
            Return Me.priceField
        End Get
        Set
            Me.priceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceTypeId() As System.Nullable(Of Long)
        Get
            Return Me.priceTypeIdField
        End Get
        Set
            Me.priceTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceTypeName() As String
        Get
            Return Me.priceTypeNameField
        End Get
        Set
            Me.priceTypeNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceUnitId() As System.Nullable(Of Long)
        Get
            Return Me.priceUnitIdField
        End Get
        Set
            Me.priceUnitIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceUnitName() As String
        Get
            Return Me.priceUnitNameField
        End Get
        Set
            Me.priceUnitNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityUnitId() As String
        Get
            Return Me.quantityUnitIdField
        End Get
        Set
            Me.quantityUnitIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property quantityUnitName() As String
        Get
            Return Me.quantityUnitNameField
        End Get
        Set
            Me.quantityUnitNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property validDateFrom() As System.Nullable(Of Integer)
        Get
            Return Me.validDateFromField
        End Get
        Set
            Me.validDateFromField = value
        End Set
    End Property
    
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

''' <summary>
''' Seq wrapper for ArticlePricesNormalAustauschRecord, with an array reference and an independent
''' empty flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePricesNormalAustauschRecordSeq
    
    ''' <summary>
    ''' Records are held by reference; several price entries may share equal values, and nothing
    ''' removes duplicates.
    ''' </summary>
    Private arrayField() As ArticlePricesNormalAustauschRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticlePricesNormalAustauschRecord()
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
''' Four independent members naming one article. Here the article number member is called
''' articleNumber, while ArticleDirectSearchById2Record calls it articleNo, so moving data between
''' the two needs explicit assignment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MainArticlesRecord
    
    Private articleAddNameField As String
    
    ''' <summary>
    ''' Nullable id; a record may arrive with names but no id, so a lookup by id should check
    ''' HasValue first.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    Private articleNameField As String
    
    Private articleNumberField As String
    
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
    Public Property articleId() As System.Nullable(Of Long)
        Get
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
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
    Public Property articleNumber() As String
        Get
            Return Me.articleNumberField
        End Get
        Set
            Me.articleNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Seq wrapper for MainArticlesRecord; the same reference and flag rules apply as for the other
''' wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MainArticlesRecordSeq
    
    Private arrayField() As MainArticlesRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MainArticlesRecord()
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
''' Carries an info text with its id and type. The type id and type name travel as separate nullable
''' members and are not checked against each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateInfosRecord
    
    Private infoIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Text is stored verbatim, so any markup or line breaks in the received string pass straight
    ''' through to callers.
    ''' </summary>
    Private infoTextField As String
    
    Private infoTypeIdField As System.Nullable(Of Long)
    
    Private infoTypeNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoId() As System.Nullable(Of Long)
        Get
            Return Me.infoIdField
        End Get
        Set
            Me.infoIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoText() As String
        Get
            Return Me.infoTextField
        End Get
        Set
            Me.infoTextField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property infoTypeId() As System.Nullable(Of Long)
        Get
            Return Me.infoTypeIdField
        End Get
        Set
            Me.infoTypeIdField = value
        End Set
    End Property
    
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

''' <summary>
''' Seq wrapper for ImmediateInfosRecord; array and empty are set independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateInfosRecordSeq
    
    Private arrayField() As ImmediateInfosRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ImmediateInfosRecord()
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
''' Carries one attribute entry as eleven nullable members. Value and unit are kept as strings,
''' while ids and block number are Long?, so numeric use of attrValue needs explicit parsing by the
''' caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateAttributsRecord
    
    ''' <summary>
    ''' Long? block number; records that share a value are not grouped here, and any grouping is
    ''' left to the reader.
    ''' </summary>
    Private attrBlockNoField As System.Nullable(Of Long)
    
    Private attrIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Tri-state flag. For example, If rec.attrIsConditional Then runs the branch only for True;
    ''' Nothing and False both skip it, so test HasValue to tell them apart.
    ''' </summary>
    Private attrIsConditionalField As System.Nullable(Of Boolean)
    
    Private attrIsIntervalField As System.Nullable(Of Boolean)
    
    Private attrNameField As String
    
    Private attrShortNameField As String
    
    ''' <summary>
    ''' Only carried: nothing in this class resolves the id to another record.
    ''' </summary>
    Private attrSuccessorIdField As System.Nullable(Of Long)
    
    Private attrTypeField As String
    
    Private attrUnitField As String
    
    ''' <summary>
    ''' Kept as a String whatever the attribute's kind; attrType and attrUnit are separate strings
    ''' and nothing here applies them to this value.
    ''' </summary>
    Private attrValueField As String
    
    Private attrValueIdField As System.Nullable(Of Long)
    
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
    Public Property attrValueId() As System.Nullable(Of Long)
        Get
            Return Me.attrValueIdField
        End Get
        Set
            Me.attrValueIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Seq wrapper for ImmediateAttributsRecord; the array keeps the order it was given, with no
''' sorting by attrBlockNo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateAttributsRecordSeq
    
    Private arrayField() As ImmediateAttributsRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ImmediateAttributsRecord()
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
''' Wraps a single EAN string so that it can appear as a typed element inside EanNumbersRecordSeq.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class EanNumbersRecord
    
    ''' <summary>
    ''' Kept as a String, so the text arrives unchanged, including any leading zeros that a numeric
    ''' type would drop.
    ''' </summary>
    Private eanNumberField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property eanNumber() As String
        Get
            Return Me.eanNumberField
        End Get
        Set
            Me.eanNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Seq wrapper for EanNumbersRecord; an element may be Nothing, and a record may hold a Nothing
''' eanNumber, so readers should check both levels.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class EanNumbersRecordSeq
    
    Private arrayField() As EanNumbersRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As EanNumbersRecord()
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
''' The widest record in this file: identity, brand, state and packing values plus thirteen Boolean?
''' has-flags. Every member is nullable and independent, so a partly filled response deserializes
''' without error, and a caller must decide what each missing flag means.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleDirectSearchById2Record
    
    Private articleAddNameField As String
    
    ''' <summary>
    ''' Long? id; Nothing is kept as Nothing and never turned into 0, so a missing id and an id of 0
    ''' stay distinguishable.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    Private articleNameField As String
    
    ''' <summary>
    ''' Named articleNo here but articleNumber in MainArticlesRecord; the serializer matches
    ''' elements by these exact member names.
    ''' </summary>
    Private articleNoField As String
    
    ''' <summary>
    ''' State code as Long? with its text in articleStateName; the two are stored separately and
    ''' nothing here maps one to the other.
    ''' </summary>
    Private articleStateField As System.Nullable(Of Long)
    
    Private articleStateNameField As String
    
    Private brandNameField As String
    
    ''' <summary>
    ''' Brand number and brandName are independent, so a record can carry a name without a number.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Each has-flag below is a Boolean?: True, False or Nothing. CBool on Nothing raises an error
    ''' under Option Strict patterns, so use GetValueOrDefault() when Nothing should count as False,
    ''' or HasValue to keep the three states apart.
    ''' </summary>
    Private hasAppendageField As System.Nullable(Of Boolean)
    
    Private hasAxleLinkField As System.Nullable(Of Boolean)
    
    Private hasCsGraphicsField As System.Nullable(Of Boolean)
    
    Private hasDocumentsField As System.Nullable(Of Boolean)
    
    Private hasLessDiscountField As System.Nullable(Of Boolean)
    
    Private hasMarkLinkField As System.Nullable(Of Boolean)
    
    Private hasMotorLinkField As System.Nullable(Of Boolean)
    
    Private hasOENField As System.Nullable(Of Boolean)
    
    Private hasPartListField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Only reports a flag; price records themselves are held in
    ''' ArticlePricesNormalAustauschRecord, and nothing here links the flag to them.
    ''' </summary>
    Private hasPricesField As System.Nullable(Of Boolean)
    
    Private hasSecurityInfoField As System.Nullable(Of Boolean)
    
    Private hasUsageField As System.Nullable(Of Boolean)
    
    Private hasVehicleLinkField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Integer? packing value. Arithmetic on two Integer? values yields Nothing if either is
    ''' Nothing; for example, 4 * 25 gives 100, but Nothing * 25 gives Nothing.
    ''' </summary>
    Private packingUnitField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' If a caller multiplies this by packingUnit and the result leaves the Int32 range, VB's
    ''' default overflow checking throws OverflowException rather than wrapping.
    ''' </summary>
    Private quantityPerPackingUnitField As System.Nullable(Of Integer)
    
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
    Public Property articleId() As System.Nullable(Of Long)
        Get
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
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
    Public Property hasAppendage() As System.Nullable(Of Boolean)
        Get
            Return Me.hasAppendageField
        End Get
        Set
            Me.hasAppendageField = value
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
    Public Property hasCsGraphics() As System.Nullable(Of Boolean)
        Get
            Return Me.hasCsGraphicsField
        End Get
        Set
            Me.hasCsGraphicsField = value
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
    Public Property hasLessDiscount() As System.Nullable(Of Boolean)
        Get
            Return Me.hasLessDiscountField
        End Get
        Set
            Me.hasLessDiscountField = value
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
    Public Property hasUsage() As System.Nullable(Of Boolean)
        Get
            Return Me.hasUsageField
        End Get
        Set
            Me.hasUsageField = value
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
    Public Property quantityPerPackingUnit() As System.Nullable(Of Integer)
        Get
            ' Returns the stored Integer? unchanged; a value of 0 and Nothing remain distinct.
            Return Me.quantityPerPackingUnitField
        End Get
        Set
            Me.quantityPerPackingUnitField = value
        End Set
    End Property
End Class
