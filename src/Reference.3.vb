' Defines plain data classes that describe the request and response shapes of a SOAP-encoded web
' service, so that the framework's XML serializer can turn them into and out of XML messages.
' Request objects carry an article id, a provider number and optional filters. Each response wraps
' a sequence object, a numeric status and a status text. Each sequence object pairs a record array
' with a separate empty flag. The properties only store and return their backing fields, so all
' checking and meaning of values is left to the service and to the calling code.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Wraps an array of LinkedArticlePair items with a separate empty flag. Unlike the other classes
''' here, its SOAP type is mapped into a different XML namespace, so moving it into the other
''' namespace would change the type name the service sees.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net")>  _
Public Class LinkedArticlePairSeq
    
    ''' <summary>
    ''' Stays Nothing until the serializer or a caller assigns it. The class never allocates it, so
    ''' readers must handle a Nothing array.
    ''' </summary>
    Private arrayField() As LinkedArticlePair
    
    ''' <summary>
    ''' Nothing in this class links this flag to arrayField. True with a non-empty array, or False
    ''' with Nothing, can both occur, so code that checks only one of them can read the sequence
    ''' wrongly.
    ''' </summary>
    Private emptyField As Boolean
    
    ''' <summary>
    ''' Hands out the stored array reference itself. Changes made to the returned array's elements
    ''' show up in this object, and the setter keeps whatever reference it is given. Because
    ''' IsNullable is set, a Nothing array is written as a nil element rather than left out.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As LinkedArticlePair()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Being a non-nullable Boolean, it is always serialized. An object that was never set sends
    ''' False.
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
''' Request holding one article id together with a sequence of linked article pairs, plus country,
''' language, provider and an immediateAttributs switch. No element name is given on any member, so
''' each XML element takes its property name as written, and renaming a property changes what goes
''' over the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2Request
    
    ''' <summary>
    ''' A plain Long with no null state, so an unset request sends 0 rather than leaving the id out.
    ''' </summary>
    Private articleIdField As Long
    
    Private countryField As String
    
    Private immediateAttributsField As Boolean
    
    Private langField As String
    
    ''' <summary>
    ''' Holds a reference to a LinkedArticlePairSeq; that object's array and empty flag are filled
    ''' in separately by the caller.
    ''' </summary>
    Private linkedArticlePairsField As LinkedArticlePairSeq
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' No SoapElement attribute is used here because a value type cannot be nil; the serializer
    ''' always writes this element.
    ''' </summary>
    Public Property articleId() As Long
        Get
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Marked nullable, so leaving it Nothing sends an explicit nil element and the service decides
    ''' how to treat a missing country.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always sent as true or false. A request whose caller never sets it sends False.
    ''' </summary>
    Public Property immediateAttributs() As Boolean
        Get
            Return Me.immediateAttributsField
        End Get
        Set
            Me.immediateAttributsField = value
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
    
    ''' <summary>
    ''' Setting this to Nothing sends a nil element, while an assigned sequence with a Nothing array
    ''' sends a sequence whose inner array is nil; these are two different messages.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedArticlePairs() As LinkedArticlePairSeq
        Get
            Return Me.linkedArticlePairsField
        End Get
        Set
            Me.linkedArticlePairsField = value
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
    
    ''' <summary>
    ''' Always written; an unset provider goes out as 0.
    ''' </summary>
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
''' One result row pairing a manufacturer id with its name. Both members may be nil in a reply, so
''' consumers must test manuId.HasValue before reading its Value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetManufacturerRecord
    
    ''' <summary>
    ''' Nullable(Of Long) keeps "no id" apart from an id of 0. A nil element comes back as Nothing,
    ''' while an element holding 0 comes back as 0.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private manuNameField As String
    
    ''' <summary>
    ''' Reading manuId.Value when HasValue is False throws InvalidOperationException;
    ''' GetValueOrDefault returns 0 instead.
    ''' </summary>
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
    Public Property manuName() As String
        Get
            Return Me.manuNameField
        End Get
        Set
            Me.manuNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for manufacturer records, with the same array-plus-empty-flag layout as the
''' other sequence classes and the same lack of any link between the two.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetManufacturerRecordSeq
    
    Private arrayField() As ArticleLinkedAllLinkingTargetManufacturerRecord
    
    Private emptyField As Boolean
    
    ''' <summary>
    ''' The stored array reference is returned as is, so sorting or editing it in place changes this
    ''' object's data.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleLinkedAllLinkingTargetManufacturerRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of array; read both before deciding that no records came back.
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
''' Reply to the manufacturer request. It combines a record sequence with a numeric status and a
''' status text, and data may be Nothing after deserialization because it is nullable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetManufacturerResponse
    
    ''' <summary>
    ''' A nil data element deserializes to Nothing here, so code must check for Nothing before
    ''' reaching data.array.
    ''' </summary>
    Private dataField As ArticleLinkedAllLinkingTargetManufacturerRecordSeq
    
    ''' <summary>
    ''' An Integer with no nil form, so a reply lacking this element leaves the default 0 in place.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleLinkedAllLinkingTargetManufacturerRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only stored and returned; this class assigns no meaning to any status value.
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
''' Request naming one article, a linking target type, a country and a provider. Compared with the
''' other article requests it has no language member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetManufacturerRequest
    
    Private articleIdField As Long
    
    Private countryField As String
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' Always sent; an unset value goes out as 0.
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
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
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
    
    ''' <summary>
    ''' Non-nullable, so it is written even when never set, with the value 0.
    ''' </summary>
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
''' One linking row made of an article link id, a linking target id and a target type string. All
''' three are nullable, so any of them may be missing in a reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetRecord
    
    ''' <summary>
    ''' A nil element leaves this as Nothing, which is kept apart from an id of 0.
    ''' </summary>
    Private articleLinkIdField As System.Nullable(Of Long)
    
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' The id here is the type that ArticlePartList2Request.articleLinkId accepts, so a value read
    ''' from this record can be copied across without conversion.
    ''' </summary>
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
End Class

''' <summary>
''' Sequence wrapper for linking target records; array and empty are stored independently and may
''' disagree.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetRecordSeq
    
    Private arrayField() As ArticleLinkedAllLinkingTargetRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleLinkedAllLinkingTargetRecord()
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
''' Reply shape for linking target lookups; data may be Nothing when the reply carries a nil data
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetResponse
    
    Private dataField As ArticleLinkedAllLinkingTargetRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleLinkedAllLinkingTargetRecordSeq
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
''' Request for linking targets of one article. It can be narrowed with an optional linking target
''' id and an optional target manufacturer id, which are left out of the filter by leaving them
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTarget2Request
    
    Private articleIdField As Long
    
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Nothing sends a nil element, while 0 sends the number 0. For example, linkingTargetId =
    ''' Nothing and linkingTargetId = 0 produce two different XML messages.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Same three-way behaviour as linkingTargetId: Nothing goes out as nil, and any number, 0
    ''' included, goes out as that value.
    ''' </summary>
    Private linkingTargetManuIdField As System.Nullable(Of Long)
    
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
    Public Property linkingTargetManuId() As System.Nullable(Of Long)
        Get
            Return Me.linkingTargetManuIdField
        End Get
        Set
            Me.linkingTargetManuIdField = value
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
''' Reply to a part list request. It wraps ArticlePartList2RecordSeq with the usual status and
''' status text, and this class is mapped into a different XML namespace from the linking target
''' classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePartList2Response
    
    Private dataField As ArticlePartList2RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    ''' <summary>
    ''' May be Nothing after deserialization, so check it before reading data.array or data.empty.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticlePartList2RecordSeq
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
''' Holds the part list rows as a plain array plus an empty flag that the class does not keep in
''' step with the array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePartList2RecordSeq
    
    Private arrayField() As ArticlePartList2Record
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticlePartList2Record()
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
''' One part list row. It carries article numbers and names, brand and generic article data, a set
''' of yes/no flags, packing and quantity counts and the ids of the part. Every member is nullable,
''' so a reply may omit any field and each must be checked before use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePartList2Record
    
    Private articleAddNameField As String
    
    Private articleNameField As String
    
    Private articleNoField As String
    
    Private articleStateField As System.Nullable(Of Long)
    
    Private articleStateNameField As String
    
    Private brandNameField As String
    
    Private brandNoField As System.Nullable(Of Long)
    
    Private genericArticleIdField As System.Nullable(Of Long)
    
    Private genericArticleNameField As String
    
    ''' <summary>
    ''' The has* flags are Nullable(Of Boolean) and so have three states: True, False, or Nothing
    ''' when the element was nil. Testing one with If r.hasAxleLink Then treats Nothing as not true.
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
    ''' Nullable(Of Integer): a nil element gives Nothing rather than 0, so arithmetic on it gives
    ''' Nothing unless GetValueOrDefault or HasValue is used first.
    ''' </summary>
    Private packingUnitField As System.Nullable(Of Integer)
    
    Private partArticleIdField As System.Nullable(Of Long)
    
    Private partIdField As System.Nullable(Of Long)
    
    Private quantityField As System.Nullable(Of Integer)
    
    Private quantityPerPackingUnitField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Strings with IsNullable write a nil element when Nothing. An empty string is written as an
    ''' empty element, which is a different value.
    ''' </summary>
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
    
    ''' <summary>
    ''' Returns the stored Nullable as is; the getter does not turn Nothing into False.
    ''' </summary>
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
    
    ''' <summary>
    ''' This class does not relate packingUnit, quantity or quantityPerPackingUnit to each other;
    ''' any link between them is up to the service.
    ''' </summary>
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
    Public Property partArticleId() As System.Nullable(Of Long)
        Get
            Return Me.partArticleIdField
        End Get
        Set
            Me.partArticleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property partId() As System.Nullable(Of Long)
        Get
            Return Me.partIdField
        End Get
        Set
            Me.partIdField = value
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

''' <summary>
''' Request for the part list of one article. The optional vehicle, axle, motor, mark and link ids
''' and an optional priceDate narrow it. Only articleId and provider are required value types, and
''' every optional member is sent as nil when left Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticlePartList2Request
    
    ''' <summary>
    ''' Always sent. An unset request asks about article 0, not about no article.
    ''' </summary>
    Private articleIdField As Long
    
    ''' <summary>
    ''' Accepts the articleLinkId read from an ArticleLinkedAllLinkingTargetRecord; Nothing sends a
    ''' nil element.
    ''' </summary>
    Private articleLinkIdField As System.Nullable(Of Long)
    
    Private axleIdField As System.Nullable(Of Long)
    
    Private carIdField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private langField As String
    
    Private markIdField As System.Nullable(Of Long)
    
    Private motorIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' A nullable Integer whose encoding this class does not check. Nothing sends nil, and any
    ''' Integer, 0 included, is sent as is.
    ''' </summary>
    Private priceDateField As System.Nullable(Of Integer)
    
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleId() As System.Nullable(Of Long)
        Get
            Return Me.axleIdField
        End Get
        Set
            Me.axleIdField = value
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
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markId() As System.Nullable(Of Long)
        Get
            Return Me.markIdField
        End Get
        Set
            Me.markIdField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property priceDate() As System.Nullable(Of Integer)
        Get
            Return Me.priceDateField
        End Get
        Set
            Me.priceDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always written; a request built without setting it sends provider 0.
    ''' </summary>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
End Class
