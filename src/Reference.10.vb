' Holds the data passed through a SOAP-encoded query for generic article records. The query
' filters on brand numbers, generic article ids, an assembly group node, a linking target, country
' and language, and three revisions are numbered 6, 5 and 4. Each revision has request types, plus
' a response that wraps a status code, a status text and a record sequence whose array holds one
' record per returned row. The request shapes differ only in how brand numbers and generic article
' ids travel: as one nullable Long, as a StringList or as a LongList, depending on the revision.
' XmlSerializer writes and reads every class as SOAP-encoded XML under the one namespace named in
' each SoapType attribute, so element names match the property names exactly. Every accessor only
' reads or writes its own private field, with no checks and no state shared between instances.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer6SingleRequest
    
    ''' <summary>
    ''' The field is nullable so the node filter can be left out. Nothing is written as a nil
    ''' element because the property carries IsNullable.
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' This single-value shape takes at most one brand number. The StringList and LongList shapes
    ''' use the same element name but hold a list.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' A String needs no Nullable wrapper because Nothing already means no value. With IsNullable
    ''' set, Nothing goes out as a nil element, not an empty string.
    ''' </summary>
    Private countryField As String
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' This is a plain Integer and has no IsNullable attribute, so the element is sent in every
    ''' message. A request whose provider is never set goes out as 0.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Unlike sortMode, this value can be left unset. HasValue False goes out as nil, not as 0.
    ''' </summary>
    Private resultModeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Like provider, this is always written. A value of 0 cannot be told apart from a value that
    ''' was never assigned.
    ''' </summary>
    Private sortModeField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupNodeId() As System.Nullable(Of Long)
        Get
            ' Returns the Nullable as it is stored. Callers must test HasValue before reading
            ' Value, which throws InvalidOperationException when the Nullable is empty.
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            ' Nothing here checks the range or sign, so 0, negative or any other Long is stored
            ' and serialized unchanged.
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
            ' Assigning Nothing clears the filter, and the next serialization writes brandNo as
            ' nil.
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
            ' The case and format are not normalised here, so the string reaches the XML exactly
            ' as assigned.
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
            ' This value is stored independently of brandNo, and neither setter checks the other.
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
            ' The value is kept verbatim, like country. An empty string is sent as an empty
            ' element, while Nothing is sent as nil.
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
            ' The setter does not require linkingTargetType to be set too, so either one can be
            ' sent alone.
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
            ' Nothing is checked against any list of types. Any string, or Nothing, is accepted.
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            ' A fresh instance reads 0 here because Integer fields start at zero in .NET.
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property resultMode() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when the value was never set. The serializer then emits resultMode
            ' as nil.
            Return Me.resultModeField
        End Get
        Set
            Me.resultModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortMode() As Integer
        Get
            Return Me.sortModeField
        End Get
        Set
            ' The setter accepts any Integer, and the value is written as it stands.
            Me.sortModeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer6StringListRequest
    
    ''' <summary>
    ''' The node filter stays a single nullable Long in this shape. Only brand numbers and article
    ''' ids change type.
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' This holds a StringList where the single-value shape holds Nullable(Of Long), and it keeps
    ''' the element name brandNo.
    ''' </summary>
    Private brandNoField As StringList
    
    Private countryField As String
    
    ''' <summary>
    ''' This is typed StringList like brandNo, so both id filters take lists of the same item type
    ''' in this shape.
    ''' </summary>
    Private genericArticleIdField As StringList
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' This is always serialized, as in the single-value shape, and it defaults to 0.
    ''' </summary>
    Private providerField As Integer
    
    Private resultModeField As System.Nullable(Of Integer)
    
    Private sortModeField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupNodeId() As System.Nullable(Of Long)
        Get
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            ' This behaves the same as in the single-value shape: Nothing clears the filter and is
            ' sent as nil.
            Me.assemblyGroupNodeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As StringList
        Get
            ' Returns the StringList object that was last assigned, or Nothing if none was.
            Return Me.brandNoField
        End Get
        Set
            ' The setter does not inspect the list, so an empty list and Nothing are both
            ' accepted.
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
            ' This behaves the same as in the single-value request and is stored without changes.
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
            ' The setter neither compares this list with brandNo nor requires it to be set.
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
            ' The language string is passed through without validation.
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
            ' This is still a single nullable Long here, because only the two id filters became
            ' lists.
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
            ' This can be set without linkingTargetId, and nothing links the two.
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' A fresh instance holds 0, and that 0 is sent unless the caller overwrites it.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property resultMode() As System.Nullable(Of Integer)
        Get
            Return Me.resultModeField
        End Get
        Set
            ' Nothing gives a nil element, while any Integer value is written as it is.
            Me.resultModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortMode() As Integer
        Get
            Return Me.sortModeField
        End Get
        Set
            ' This is non-nullable, so it is present in every serialized request of this shape.
            Me.sortModeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer6Record
    
    ''' <summary>
    ''' This field, like the others in the record, is filled by the deserializer from the response.
    ''' It stays Nothing when the element was nil.
    ''' </summary>
    Private articleNormNameField As String
    
    ''' <summary>
    ''' A record can carry a brandName with no brandNo, or the reverse. The class does not require
    ''' them to come together.
    ''' </summary>
    Private brandNameField As String
    
    ''' <summary>
    ''' This is nullable because the response may mark it nil. Test HasValue before you use Value.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' This is the same element name as the request filter, but here it holds the id the service
    ''' returned for this row.
    ''' </summary>
    Private genericArticleIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNormName() As String
        Get
            ' Returns whatever the deserializer stored, which can be Nothing.
            Return Me.articleNormNameField
        End Get
        Set
            Me.articleNormNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandName() As String
        Get
            ' The name is kept as received, and no trimming or case change is applied.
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
            ' Returns an empty Nullable when the response sent nil for this row.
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
            ' The setter is public so the deserializer can fill the record after it builds an
            ' empty instance.
            Me.genericArticleIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer6RecordSeq
    
    ''' <summary>
    ''' This holds the rows of one response. It is Nothing when the message carried a nil array, and
    ''' For Each on Nothing throws NullReferenceException, so test it first.
    ''' </summary>
    Private arrayField() As GenericArticlesByManufacturer6Record
    
    ''' <summary>
    ''' This flag is read from its own element and is never derived from array. The setter does not
    ''' compare it with the array length.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As GenericArticlesByManufacturer6Record()
        Get
            ' Returns the stored array reference, not a copy, so assigning to its elements changes
            ' this sequence itself.
            Return Me.arrayField
        End Get
        Set
            ' Replaces the whole array reference. The empty flag is left as it was.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' This is a plain Boolean with no IsNullable, so it reads False on a fresh instance
            ' and is always serialized.
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer6Response
    
    ''' <summary>
    ''' This wraps the record sequence. Reaching a row takes data.array(i), so both data and array
    ''' need a Nothing check.
    ''' </summary>
    Private dataField As GenericArticlesByManufacturer6RecordSeq
    
    ''' <summary>
    ''' This is always present because it is a non-nullable Integer. A fresh instance reads 0 before
    ''' deserialization sets it.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' This text comes with status and may be Nothing when the service sent nil.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As GenericArticlesByManufacturer6RecordSeq
        Get
            ' A Nothing result means no sequence element arrived. Reading data.array then throws,
            ' so guard the access, for example with If response.data IsNot Nothing.
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            ' The code does not interpret this value; it is exposed unchanged so the caller can
            ' decide how to branch on it.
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
            ' This may be Nothing even when status is set, because the two fields are stored
            ' separately.
            Return Me.statusTextField
        End Get
        Set
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer6Request
    
    ''' <summary>
    ''' The node filter is a nullable Long, matching the other two revision 6 request shapes.
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' This shape passes brand numbers as a LongList, with the same element name as the StringList
    ''' and single-value shapes.
    ''' </summary>
    Private brandNoField As LongList
    
    Private countryField As String
    
    ''' <summary>
    ''' This is typed LongList like brandNo, so this shape sends numeric lists for both id filters.
    ''' </summary>
    Private genericArticleIdField As LongList
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' This is sent as 0 when it is never assigned, as in every request class here.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' This is nullable, so it can be omitted by leaving it Nothing.
    ''' </summary>
    Private resultModeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This is non-nullable, so a value, possibly 0, is always written.
    ''' </summary>
    Private sortModeField As Integer
    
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
            ' Returns the LongList last assigned, or Nothing when the brand filter was never set.
            Return Me.brandNoField
        End Get
        Set
            ' The list is stored as given, and its items are not checked here.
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
            ' The country string goes into the message exactly as set.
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
            ' Nothing clears this filter, and the serializer writes it as nil.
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
            ' The value is stored without any check of its form.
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
            ' This is stored independently of linkingTargetType.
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
            ' Any string is accepted, and no list of allowed types is checked.
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' The setter takes any Integer, including negatives.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property resultMode() As System.Nullable(Of Integer)
        Get
            Return Me.resultModeField
        End Get
        Set
            ' Setting Nothing turns the element into nil in the outgoing XML.
            Me.resultModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortMode() As Integer
        Get
            Return Me.sortModeField
        End Get
        Set
            ' The value is written as assigned, and 0 is indistinguishable from unset.
            Me.sortModeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer5SingleRequest
    
    ''' <summary>
    ''' Revision 5 also keeps the node filter nullable, so it can be left out.
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' This holds one brand number. The revision 5 list shape uses LongList under the same name.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' This is always serialized and defaults to 0, as in revision 6.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' This is nullable, so Nothing produces a nil element.
    ''' </summary>
    Private resultModeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This is a plain Integer that is present in every request.
    ''' </summary>
    Private sortModeField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupNodeId() As System.Nullable(Of Long)
        Get
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            ' Any Long, or Nothing, is accepted without checks.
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
            ' Assigning Nothing removes the brand filter from the query values, which are then
            ' sent as nil.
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
            ' This is stored verbatim, and no casing or trimming is done here.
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
            ' This does not depend on brandNo being set.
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
            ' The language code is passed through as assigned.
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
            ' Nothing ties this to linkingTargetType, so either may be sent alone.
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
            ' The setter does no validation.
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' A fresh instance holds 0, which is sent if the value is left alone.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property resultMode() As System.Nullable(Of Integer)
        Get
            Return Me.resultModeField
        End Get
        Set
            ' Test HasValue on read, because Value throws when the Nullable is empty.
            Me.resultModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortMode() As Integer
        Get
            Return Me.sortModeField
        End Get
        Set
            ' This is always part of the serialized request.
            Me.sortModeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer5Record
    
    ''' <summary>
    ''' The revision 5 record has two more members than revisions 6 and 4: category and sortNo.
    ''' </summary>
    Private articleNormNameField As String
    
    Private brandNameField As String
    
    Private brandNoField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' This text member appears only in the revision 5 record, and it is Nothing when the response
    ''' sent nil.
    ''' </summary>
    Private categoryField As String
    
    ''' <summary>
    ''' This is the row's article id. It is nullable, so test HasValue before use.
    ''' </summary>
    Private genericArticleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' This is a nullable Integer, so rows without a value read as an empty Nullable rather than 0.
    ''' The class does not reorder rows by it.
    ''' </summary>
    Private sortNoField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNormName() As String
        Get
            Return Me.articleNormNameField
        End Get
        Set
            ' The deserializer assigns this through the public setter after it creates the record.
            Me.articleNormNameField = value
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
            ' Empty when the row carried nil for brandNo.
            Me.brandNoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property category() As String
        Get
            Return Me.categoryField
        End Get
        Set
            ' The category is stored as received, without trimming or mapping.
            Me.categoryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property genericArticleId() As System.Nullable(Of Long)
        Get
            Return Me.genericArticleIdField
        End Get
        Set
            ' The setter accepts any Long or Nothing.
            Me.genericArticleIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property sortNo() As System.Nullable(Of Integer)
        Get
            Return Me.sortNoField
        End Get
        Set
            ' The stored sortNo is not compared with the other rows.
            Me.sortNoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer5RecordSeq
    
    ''' <summary>
    ''' This holds revision 5 records, which have the extra category and sortNo members. Check it
    ''' for Nothing before looping.
    ''' </summary>
    Private arrayField() As GenericArticlesByManufacturer5Record
    
    ''' <summary>
    ''' This is read from its own element and is not recomputed from the array length.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As GenericArticlesByManufacturer5Record()
        Get
            ' Returns the same array instance every time, not a copy.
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
            ' Setting this does not change array, and setting array does not change this.
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer5Response
    
    ''' <summary>
    ''' This wraps the revision 5 sequence, so rows are reached through data.array, with both levels
    ''' possibly Nothing.
    ''' </summary>
    Private dataField As GenericArticlesByManufacturer5RecordSeq
    
    ''' <summary>
    ''' This is always present and reads 0 on an instance that has not been filled.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' This is optional text that is Nothing when the service sent nil.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As GenericArticlesByManufacturer5RecordSeq
        Get
            ' Guard this before reading data.array, because a nil data element leaves it Nothing.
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
            ' The value is stored as received and is not mapped to any enumeration.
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
            ' The setter does not require status to be set first.
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer5Request
    
    ''' <summary>
    ''' This is the list form of the revision 5 request, and no StringList form exists for revision
    ''' 5.
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Brand numbers travel as a LongList in this shape, with the element name brandNo.
    ''' </summary>
    Private brandNoField As LongList
    
    Private countryField As String
    
    ''' <summary>
    ''' This is a LongList like brandNo. Either list may be Nothing and then goes out as nil.
    ''' </summary>
    Private genericArticleIdField As LongList
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' This is sent in every request and is 0 by default.
    ''' </summary>
    Private providerField As Integer
    
    Private resultModeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This is always serialized, so an unset value goes out as 0.
    ''' </summary>
    Private sortModeField As Integer
    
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
            ' The list is kept as assigned, and its contents are not inspected.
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
            ' Nothing clears the filter and is written as nil.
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
            ' This is independent of linkingTargetType.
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
            ' The setter accepts any Integer value.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property resultMode() As System.Nullable(Of Integer)
        Get
            Return Me.resultModeField
        End Get
        Set
            ' Nothing here means the element is sent as nil.
            Me.resultModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortMode() As Integer
        Get
            Return Me.sortModeField
        End Get
        Set
            ' The value is written as assigned, with no range check.
            Me.sortModeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer4SingleRequest
    
    ''' <summary>
    ''' This is a plain Long, unlike in revisions 5 and 6. With no IsNullable attribute the node id
    ''' is always sent, and an instance that is never set sends 0.
    ''' </summary>
    Private assemblyGroupNodeIdField As Long
    
    ''' <summary>
    ''' Brand stays nullable here, so only the node id lost its optional form in revision 4.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' This is always serialized and defaults to 0.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' This is nullable, so it can be left out as nil.
    ''' </summary>
    Private resultModeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This is a plain Integer that is present in every request.
    ''' </summary>
    Private sortModeField As Integer
    
    '''<remarks/>
    Public Property assemblyGroupNodeId() As Long
        Get
            ' Returns 0 on a fresh instance, and callers cannot tell that apart from a real node
            ' id of 0.
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            ' Any Long is accepted, and there is no way to clear the node filter.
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
            ' Nothing clears the brand filter and is sent as nil.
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
            ' This is stored exactly as given.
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
            ' The article id filter stays optional in revision 4.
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
            ' The language string is passed through unchanged.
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
            ' This does not require linkingTargetType.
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
            ' The setter does no validation.
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' This is 0 unless it is assigned, and it is sent either way.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property resultMode() As System.Nullable(Of Integer)
        Get
            Return Me.resultModeField
        End Get
        Set
            ' Test HasValue before reading Value.
            Me.resultModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortMode() As Integer
        Get
            Return Me.sortModeField
        End Get
        Set
            ' This is always written to the request.
            Me.sortModeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer4StringListRequest
    
    ''' <summary>
    ''' As in the revision 4 single-value shape, the node id is a plain Long that is always sent and
    ''' defaults to 0.
    ''' </summary>
    Private assemblyGroupNodeIdField As Long
    
    ''' <summary>
    ''' Brand numbers are passed as a StringList in this shape.
    ''' </summary>
    Private brandNoField As StringList
    
    Private countryField As String
    
    ''' <summary>
    ''' This is a StringList like brandNo. Nothing is sent as nil.
    ''' </summary>
    Private genericArticleIdField As StringList
    
    Private langField As String
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' This is a plain Integer that is always present in the message.
    ''' </summary>
    Private providerField As Integer
    
    Private resultModeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This is non-nullable and defaults to 0.
    ''' </summary>
    Private sortModeField As Integer
    
    '''<remarks/>
    Public Property assemblyGroupNodeId() As Long
        Get
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            ' A node id of 0 is stored and sent like any other value.
            Me.assemblyGroupNodeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As StringList
        Get
            Return Me.brandNoField
        End Get
        Set
            ' The list is stored as assigned, and the setter does not check or filter its items.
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
            ' The country code is passed through unchanged.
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
            ' This does not depend on brandNo being set.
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
            ' This is stored verbatim.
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
            ' This is independent of linkingTargetType.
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
            ' Any string or Nothing is accepted.
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' The setter takes any Integer.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property resultMode() As System.Nullable(Of Integer)
        Get
            Return Me.resultModeField
        End Get
        Set
            ' Nothing is written as a nil element.
            Me.resultModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortMode() As Integer
        Get
            Return Me.sortModeField
        End Get
        Set
            ' The value is always serialized.
            Me.sortModeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer4Record
    
    ''' <summary>
    ''' The revision 4 record has the same four members as the revision 6 record and no category or
    ''' sortNo.
    ''' </summary>
    Private articleNormNameField As String
    
    ''' <summary>
    ''' Nothing when the row's brandName was nil.
    ''' </summary>
    Private brandNameField As String
    
    ''' <summary>
    ''' This is nullable, so test HasValue before you read Value.
    ''' </summary>
    Private brandNoField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' This is the id returned for this row and may be an empty Nullable.
    ''' </summary>
    Private genericArticleIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleNormName() As String
        Get
            Return Me.articleNormNameField
        End Get
        Set
            ' The deserializer fills this through the public setter.
            Me.articleNormNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandName() As String
        Get
            Return Me.brandNameField
        End Get
        Set
            ' The value is stored as received.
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
            ' The setter accepts any Long or Nothing.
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
            ' The stored value is not checked against brandNo.
            Me.genericArticleIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer4RecordSeq
    
    ''' <summary>
    ''' This holds revision 4 records and is Nothing when the response sent nil, so check it before
    ''' looping.
    ''' </summary>
    Private arrayField() As GenericArticlesByManufacturer4Record
    
    ''' <summary>
    ''' This is read from its own element, and nothing recomputes it from the array.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As GenericArticlesByManufacturer4Record()
        Get
            ' Returns the stored array itself, not a copy.
            Return Me.arrayField
        End Get
        Set
            ' Replaces the array reference without touching the empty flag.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            ' The setter does not compare the flag with the array length.
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Partial Public Class GenericArticlesByManufacturer4Response
    
    ''' <summary>
    ''' This wraps the revision 4 sequence. Rows are reached through data.array, and both levels may
    ''' be Nothing.
    ''' </summary>
    Private dataField As GenericArticlesByManufacturer4RecordSeq
    
    ''' <summary>
    ''' This is non-nullable, so it reads 0 before deserialization and is always present.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' This is optional text that can be Nothing.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As GenericArticlesByManufacturer4RecordSeq
        Get
            ' Check this for Nothing before you read data.array, because a nil data element leaves
            ' it unset.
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
            ' The value is stored as received, with no mapping.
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
            ' This is stored independently of status, so one can be set without the other.
            Me.statusTextField = value
        End Set
    End Property
End Class
