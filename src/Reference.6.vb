' Declares the SOAP-encoded request, response, record and sequence classes that XmlSerializer maps
' when the article filter-by-criteria-value calls and the criteria-attribute lookup are sent and
' answered. A caller fills one request object: depending on the variant, its id and value inputs
' are LongList, StringList or a single String, and each public property is written as an element
' in the namespace named by the class's SoapType attribute. Replies arrive as a response holding
' status, statusText and data, where data is a sequence object pairing a record array with a
' separate empty flag. The properties only wrap their backing fields, with no checks or derived
' values, so keeping fields consistent with each other is left to the code that builds or reads
' these objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Result sequence for the interval filter. DebuggerStepThrough makes the debugger skip these
''' accessors. Serializable lets runtime serialization copy the private fields directly, apart from
''' the XML path. SoapType fixes the XML type namespace used when the encoded message is written or
''' read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalRecordSeq
    
    ''' <summary>
    ''' Holds the record array exactly as assigned. It stays Nothing until a caller sets it or the
    ''' serializer fills it from an incoming message.
    ''' </summary>
    Private arrayField() As CriteriaFilterArticlesByValuesIntervalRecord
    
    ''' <summary>
    ''' Kept apart from arrayField and never computed from it. A sequence holding three records can
    ''' still report True here if that is what was set or received, so code reading this class has
    ''' to choose which of the two it relies on.
    ''' </summary>
    Private emptyField As Boolean
    
    ''' <summary>
    ''' IsNullable True makes the serializer write a Nothing array as an element marked xsi:nil
    ''' instead of dropping it. Receivers can then tell "no records" from an absent element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CriteriaFilterArticlesByValuesIntervalRecord()
        Get
            ' Returns the stored reference, not a copy. Changing an element of the returned array
            ' therefore changes this object's contents as well.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean is a value type and carries no nullable marking, so it is written whenever the
    ''' object is serialized. It goes out as false if no one set it.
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
''' Reply wrapper for the interval filter call. status and statusText travel beside data. data is a
''' reference and can be Nothing, so check it before reaching into data.array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalResponse
    
    ''' <summary>
    ''' Points at the sequence object itself, not a copy. Two responses given the same sequence
    ''' share one array and one empty flag.
    ''' </summary>
    Private dataField As CriteriaFilterArticlesByValuesIntervalRecordSeq
    
    ''' <summary>
    ''' A plain Integer, so an unset status reads as 0. A message whose status element is missing
    ''' cannot be told apart from one that explicitly carried 0.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Free text beside status. It is marked nullable, so Nothing is sent as a nil element rather
    ''' than an empty string.
    ''' </summary>
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CriteriaFilterArticlesByValuesIntervalRecordSeq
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
''' Request for the interval filter. It is the only request class here whose criteria ids are
''' Nullable(Of Long) and that carries two value strings and a flagDate switch; the other request
''' classes take one Long criteriaId and an attributeValues input.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesIntervalRequest
    
    ''' <summary>
    ''' LongList wrapper for article ids. Leaving it Nothing sends a nil element, which differs from
    ''' sending a LongList whose array is empty.
    ''' </summary>
    Private articleIdsField As LongList
    
    ''' <summary>
    ''' Same LongList wrapper as articleIds, filled independently. Nothing in this class requires
    ''' the two lists to match in length or order.
    ''' </summary>
    Private articleLinkIdsField As LongList
    
    Private countryField As String
    
    ''' <summary>
    ''' Nullable(Of Long), unlike the plain Long criteriaId of the other request classes here. Left
    ''' as Nothing, it goes out as a nil element instead of the number 0.
    ''' </summary>
    Private criteriaIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' A second criterion id with the same nullable handling as criteriaId. Either one can be set
    ''' without the other, and this class does not check that at least one is present.
    ''' </summary>
    Private criteriaId2Field As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Plain Boolean, written on every serialization. A caller that never assigns it sends false.
    ''' </summary>
    Private flagDateField As Boolean
    
    ''' <summary>
    ''' Passed through as text with no check. Nothing sends a nil element, and an empty string sends
    ''' an empty element.
    ''' </summary>
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' An Integer with no nullable form. If the caller forgets to assign it, 0 is sent, so it has
    ''' to be set before the call whenever 0 is not the intended value.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Carried as a String, not a number. Under Option Strict Off, assigning a Double converts it
    ''' with the current culture: 1.5 becomes "1.5" under an English culture and "1,5" under a
    ''' German one. The text the service receives therefore depends on the machine that built the
    ''' request.
    ''' </summary>
    Private value1Field As String
    
    ''' <summary>
    ''' Follows the same String rules as value1, culture-dependent conversion included. The class
    ''' does not compare or order value1 and value2.
    ''' </summary>
    Private value2Field As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleIds() As LongList
        Get
            Return Me.articleIdsField
        End Get
        Set
            Me.articleIdsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkIds() As LongList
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
''' Shared list wrapper for 64-bit ids. Its SoapType uses a more general datatype namespace than the
''' article classes, so encoded messages qualify it differently from the request and response types
''' that contain it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://datatype.cat.tecdoc.net")>  _
Public Class LongList
    
    ''' <summary>
    ''' Nothing and a zero-length array are distinct values here, and nothing in this class turns
    ''' one into the other. New Long(){} and Nothing can therefore reach the serializer as different
    ''' inputs.
    ''' </summary>
    Private arrayField() As Long
    
    ''' <summary>
    ''' Set independently of arrayField, as in the record sequences. A list built with New Long(){7,
    ''' 9} still reports empty False only if the caller leaves it that way.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As Long()
        Get
            ' Returns the live array. Callers that resize it through ReDim on their own variable
            ' get a new array, and this property keeps the old one.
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
''' Numeric filter request in which article ids, link ids and attribute values each travel as one
''' String rather than a LongList or StringList. How several values would be packed into that string
''' is not decided by this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericSingleRequest
    
    ''' <summary>
    ''' A single String in place of the LongList used by
    ''' CriteriaFilterArticlesByValuesNumericRequest. Under Option Strict Off, assigning a Long such
    ''' as 42 silently stores "42".
    ''' </summary>
    Private articleIdsField As String
    
    Private articleLinkIdsField As String
    
    ''' <summary>
    ''' Holds all attribute values as one text value. No splitting or parsing happens here.
    ''' </summary>
    Private attributeValuesField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' Plain Long, unlike the nullable ids of the interval request. It is written on each call and
    ''' is 0 if unassigned.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Integer provider number, sent as 0 when unset, with the same caveat as the other request
    ''' classes.
    ''' </summary>
    Private providerField As Integer
    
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
    Public Property attributeValues() As String
        Get
            Return Me.attributeValuesField
        End Get
        Set
            Me.attributeValuesField = value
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
    
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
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
End Class

''' <summary>
''' Numeric filter request where every list-like input is a StringList. Article ids therefore travel
''' as text even though LongList exists for numeric ids.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericStringListRequest
    
    ''' <summary>
    ''' Article ids held as a StringList reference. Assigning a LongList does not compile even under
    ''' Option Strict Off, because the two classes are unrelated types.
    ''' </summary>
    Private articleIdsField As StringList
    
    Private articleLinkIdsField As StringList
    
    ''' <summary>
    ''' Attribute values as a StringList. Nothing is sent as nil and is not replaced with an empty
    ''' list.
    ''' </summary>
    Private attributeValuesField As StringList
    
    Private countryField As String
    
    ''' <summary>
    ''' Non-nullable criterion id, serialized on each call; 0 when never set.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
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
    Public Property attributeValues() As StringList
        Get
            Return Me.attributeValuesField
        End Get
        Set
            Me.attributeValuesField = value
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
    
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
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
End Class

''' <summary>
''' One hit of the numeric filter. Both ids are nullable, so a record can carry only an article id,
''' only a link id, both or neither.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericRecord
    
    ''' <summary>
    ''' Reading .Value when HasValue is False throws InvalidOperationException. GetValueOrDefault()
    ''' returns 0 instead, which cannot be told apart from a real id 0.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Independent of articleIdField. A record with articleLinkId 5 and articleId Nothing is valid
    ''' for this class.
    ''' </summary>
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
''' Result sequence for the numeric filter, with the same array-plus-flag shape as the other record
''' sequences here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericRecordSeq
    
    ''' <summary>
    ''' Array of numeric records. Individual elements may themselves be Nothing if the incoming
    ''' message contained nil items, so loops over it check each element.
    ''' </summary>
    Private arrayField() As CriteriaFilterArticlesByValuesNumericRecord
    
    ''' <summary>
    ''' Not derived from arrayField. Deserialization sets it from its own element, independently of
    ''' the array's length.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CriteriaFilterArticlesByValuesNumericRecord()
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
''' Reply for the numeric filter call. It pairs the numeric record sequence with status and
''' statusText.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericResponse
    
    ''' <summary>
    ''' Reference to the numeric record sequence, or Nothing. Reading data.array without checking
    ''' data first throws NullReferenceException when it is Nothing.
    ''' </summary>
    Private dataField As CriteriaFilterArticlesByValuesNumericRecordSeq
    
    ''' <summary>
    ''' An unset or missing status reads as 0.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CriteriaFilterArticlesByValuesNumericRecordSeq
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
''' Numeric filter request mixing wrapper types: ids are LongList in the general datatype namespace,
''' while attributeValues is a StringList. Numeric ids and textual values thus go through different
''' list classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesNumericRequest
    
    ''' <summary>
    ''' LongList of article ids. Nothing is sent as nil rather than an empty LongList.
    ''' </summary>
    Private articleIdsField As LongList
    
    Private articleLinkIdsField As LongList
    
    ''' <summary>
    ''' Attribute values stay text even in the numeric variant. Number formatting is whatever the
    ''' caller put into the StringList.
    ''' </summary>
    Private attributeValuesField As StringList
    
    Private countryField As String
    
    ''' <summary>
    ''' Plain Long criterion id, sent as 0 if unset.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Provider number. As a value type it cannot be left out of the message.
    ''' </summary>
    Private providerField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleIds() As LongList
        Get
            Return Me.articleIdsField
        End Get
        Set
            Me.articleIdsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkIds() As LongList
        Get
            Return Me.articleLinkIdsField
        End Get
        Set
            Me.articleLinkIdsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attributeValues() As StringList
        Get
            Return Me.attributeValuesField
        End Get
        Set
            Me.attributeValuesField = value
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
    
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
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
End Class

''' <summary>
''' Filter request in which every id and value input is a single String. Its fields match
''' CriteriaFilterArticlesByValuesNumericSingleRequest one for one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesSingleRequest
    
    ''' <summary>
    ''' Article ids as one String. With Option Strict Off, assigning a number converts it implicitly
    ''' using the current culture.
    ''' </summary>
    Private articleIdsField As String
    
    Private articleLinkIdsField As String
    
    ''' <summary>
    ''' One String for all attribute values. The class applies no delimiter or format.
    ''' </summary>
    Private attributeValuesField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' Required numeric criterion, sent as 0 if the caller skips it.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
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
    Public Property attributeValues() As String
        Get
            Return Me.attributeValuesField
        End Get
        Set
            Me.attributeValuesField = value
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
    
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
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
End Class

''' <summary>
''' Filter request with StringList inputs for ids and values. Its fields match
''' CriteriaFilterArticlesByValuesNumericStringListRequest one for one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesStringListRequest
    
    ''' <summary>
    ''' StringList reference for article ids. It is shared, not copied, if the same list is assigned
    ''' to several requests.
    ''' </summary>
    Private articleIdsField As StringList
    
    Private articleLinkIdsField As StringList
    
    ''' <summary>
    ''' Attribute values list. It may be Nothing, which goes out as a nil element.
    ''' </summary>
    Private attributeValuesField As StringList
    
    Private countryField As String
    
    ''' <summary>
    ''' Non-nullable criterion id, written as 0 when unset.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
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
    Public Property attributeValues() As StringList
        Get
            Return Me.attributeValuesField
        End Get
        Set
            Me.attributeValuesField = value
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
    
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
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
End Class

''' <summary>
''' One hit of the plain filter call, with the same two nullable ids as the numeric record but a
''' separate type, so the two record arrays cannot be assigned to each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesRecord
    
    ''' <summary>
    ''' Nullable article id. Check HasValue before .Value, which throws when no value is present.
    ''' </summary>
    Private articleIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nullable link id, set independently of articleId.
    ''' </summary>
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
''' Result sequence for the plain filter. Array and empty flag are separate, as in the other
''' sequences.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesRecordSeq
    
    ''' <summary>
    ''' Stored and returned by reference. The serializer fills it with a fresh array on each read.
    ''' </summary>
    Private arrayField() As CriteriaFilterArticlesByValuesRecord
    
    ''' <summary>
    ''' Separate Boolean flag, written on every serialization and false by default.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CriteriaFilterArticlesByValuesRecord()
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
''' Reply for the plain filter call, holding status, statusText and a record sequence that may be
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesResponse
    
    ''' <summary>
    ''' The sequence of CriteriaFilterArticlesByValuesRecord results, or Nothing when not present.
    ''' </summary>
    Private dataField As CriteriaFilterArticlesByValuesRecordSeq
    
    ''' <summary>
    ''' Integer status, 0 when unset or absent from the reply.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CriteriaFilterArticlesByValuesRecordSeq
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
''' Plain filter request. Its fields mirror the numeric request's: LongList ids, a StringList of
''' attribute values, a Long criterion and an Integer provider.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaFilterArticlesByValuesRequest
    
    ''' <summary>
    ''' LongList of article ids. The wrapper's own empty flag is not synchronised with its array.
    ''' </summary>
    Private articleIdsField As LongList
    
    Private articleLinkIdsField As LongList
    
    ''' <summary>
    ''' StringList of attribute values. Nothing is sent as nil.
    ''' </summary>
    Private attributeValuesField As StringList
    
    Private countryField As String
    
    ''' <summary>
    ''' Non-nullable criterion id. 0 is what goes out if the caller never assigns it.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Provider as Integer, serialized on each call.
    ''' </summary>
    Private providerField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleIds() As LongList
        Get
            Return Me.articleIdsField
        End Get
        Set
            Me.articleIdsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property articleLinkIds() As LongList
        Get
            Return Me.articleLinkIdsField
        End Get
        Set
            Me.articleLinkIdsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attributeValues() As StringList
        Get
            Return Me.attributeValuesField
        End Get
        Set
            Me.attributeValuesField = value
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
    
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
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
End Class

''' <summary>
''' Attribute lookup by criterion and articles with String inputs. Unlike the filter requests, it
''' has no attributeValues or linkingTargetType field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesSingleRequest
    
    ''' <summary>
    ''' Article ids as one String. No parsing happens here.
    ''' </summary>
    Private articleIdsField As String
    
    Private articleLinkIdsField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' Plain Long criterion id, sent as 0 when unset.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    ''' <summary>
    ''' Integer provider, written on each serialization.
    ''' </summary>
    Private providerField As Integer
    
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
    
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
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
''' StringList form of the attribute lookup request. It has the same six fields as the String form,
''' with the two id inputs widened to StringList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesStringListRequest
    
    ''' <summary>
    ''' StringList of article ids. Nothing becomes a nil element.
    ''' </summary>
    Private articleIdsField As StringList
    
    Private articleLinkIdsField As StringList
    
    Private countryField As String
    
    ''' <summary>
    ''' Non-nullable criterion id; 0 if unassigned.
    ''' </summary>
    Private criteriaIdField As Long
    
    Private langField As String
    
    Private providerField As Integer
    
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
    
    Public Property criteriaId() As Long
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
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
''' One attribute result, pairing a value string with the criterion id it belongs to. Both can be
''' Nothing independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesRecord
    
    ''' <summary>
    ''' Attribute value as text. Any numeric meaning has to be parsed by the reader, with culture in
    ''' mind under Option Strict Off.
    ''' </summary>
    Private attributeValueField As String
    
    ''' <summary>
    ''' Nullable criterion id. A record can carry a value with no id, so check HasValue before
    ''' reading .Value.
    ''' </summary>
    Private criteriaIdField As System.Nullable(Of Long)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attributeValue() As String
        Get
            Return Me.attributeValueField
        End Get
        Set
            Me.attributeValueField = value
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
End Class

''' <summary>
''' Result sequence for the attribute lookup, following the same array-plus-flag pattern as the
''' filter sequences.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaAttributesByCriteriaArticlesRecordSeq
    
    ''' <summary>
    ''' Array of attribute records, returned by reference. Elements may be Nothing if the message
    ''' held nil items.
    ''' </summary>
    Private arrayField() As CriteriaAttributesByCriteriaArticlesRecord
    
    ''' <summary>
    ''' Independent empty flag, false unless set or read from a message.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CriteriaAttributesByCriteriaArticlesRecord()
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
