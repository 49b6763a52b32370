' Declares plain data classes that the .NET XML serializer maps to and from SOAP-encoded messages
' for a web service. Request classes carry a caller's parameters out. Response classes bring back
' a status code, a status text and a data property that holds a sequence wrapper, and each wrapper
' pairs an array of records with a separate empty flag. Every accessor only stores or returns its
' backing field, so the attributes carry all the behaviour: SoapType fixes each type's encoded XML
' namespace, and SoapElement IsNullable marks which members may travel as nil. A caller fills a
' request, and after a reply reads status before walking data.array.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Parameters for the generic-articles query, serialized under the assemblygroupselection type
''' namespace. Changing that URI changes the encoded type name on the wire, so the service would no
''' longer match it. Serializable lets runtime serialization copy the private fields.
''' DebuggerStepThrough makes the debugger skip the one-line accessors, and DesignerCategory("code")
''' makes the IDE open the class as code, not in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class GenericArticlesByManufacturer4Request
    
    ''' <summary>
    ''' A plain Long with no null state, so unlike the Nullable ids elsewhere it can never be
    ''' absent; if never set it goes out as 0.
    ''' </summary>
    Private assemblyGroupNodeIdField As Long
    
    ''' <summary>
    ''' Holds a LongList reference that stays Nothing until assigned; because its property is marked
    ''' IsNullable, a Nothing value is written as an explicit nil element rather than left out.
    ''' </summary>
    Private brandNoField As LongList
    
    Private countryField As String
    
    ''' <summary>
    ''' A second LongList filter beside brandNoField, also Nothing by default and also sent as nil
    ''' when unset.
    ''' </summary>
    Private genericArticleIdField As LongList
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable(Of Long), so "no target" (HasValue False) stays distinct from an id of 0; when
    ''' HasValue is False the member serializes as nil.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' An Integer with no null state and no IsNullable marking, so a request built without setting
    ''' it still carries 0.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Unlike sortModeField this one is Nullable, so leaving it unset sends nil instead of a
    ''' number.
    ''' </summary>
    Private resultModeField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Plain Integer; defaults to 0 when the caller never assigns it.
    ''' </summary>
    Private sortModeField As Integer
    
    '''<remarks/>
    Public Property assemblyGroupNodeId() As Long
        Get
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            ' Stores the value with no range check: 0, negatives and Long.MaxValue are all
            ' accepted and sent as given.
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
            ' Stores whatever reference is passed, Nothing included; no check is made that the
            ' list holds any entries.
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
            ' Assigning a Long such as 5 widens to a Nullable with HasValue True and Value 5;
            ' assigning Nothing clears it so the element goes out as nil.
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
            ' Accepts any Integer, 0 included, with no validation.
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
            ' Assigning Nothing here is the way to send resultMode as nil; assigning 0 sends a
            ' real 0.
            Me.resultModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortMode() As Integer
        Get
            Return Me.sortModeField
        End Get
        Set
            Me.sortModeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesPatternRecord
    
    ''' <summary>
    ''' Name text for one record; it is Nothing if the reply carried a nil or no element for it.
    ''' </summary>
    Private assemblyGroupNameField As String
    
    ''' <summary>
    ''' Nullable so a record whose id is missing deserializes with HasValue False rather than 0;
    ''' reading Value while HasValue is False throws InvalidOperationException, so test HasValue
    ''' first.
    ''' </summary>
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Also Nullable(Of Long); a record may come back with no parent id, shown as HasValue False,
    ''' and that case must be told apart from a real 0.
    ''' </summary>
    Private parentNodeIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupName() As String
        Get
            Return Me.assemblyGroupNameField
        End Get
        Set
            Me.assemblyGroupNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupNodeId() As System.Nullable(Of Long)
        Get
            ' Returns the Nullable itself, not its Value, so calling this getter never throws even
            ' when no id was received.
            Return Me.assemblyGroupNodeIdField
        End Get
        Set
            Me.assemblyGroupNodeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId() As System.Nullable(Of Long)
        Get
            Return Me.parentNodeIdField
        End Get
        Set
            Me.parentNodeIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesPatternRecordSeq
    
    ''' <summary>
    ''' The record array for a pattern reply. It may be Nothing or zero-length, and the empty flag
    ''' is a separate field that nothing here keeps in step with it, so a reader should test both
    ''' before indexing.
    ''' </summary>
    Private arrayField() As ChildNodesPatternRecord
    
    ''' <summary>
    ''' A plain Boolean that is False unless set or received; its value does not change when array
    ''' is assigned.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ChildNodesPatternRecord()
        Get
            ' Returns the stored array reference itself, so changing an element through it changes
            ' this object's contents too.
            Return Me.arrayField
        End Get
        Set
            ' Keeps the caller's array reference; later edits the caller makes to that array show
            ' through this property.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Reads only the stored flag and never looks at array, so it can say False while array
            ' is Nothing.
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
Public Class ChildNodesPatternResponse
    
    ''' <summary>
    ''' The reply's record wrapper. It may be Nothing, for example when the reply carried nil, so
    ''' check it before reading data.array to avoid a NullReferenceException.
    ''' </summary>
    Private dataField As ChildNodesPatternRecordSeq
    
    ''' <summary>
    ''' An Integer with no null state; if the reply omits it the serializer leaves it at its default
    ''' of 0.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Free text beside status; Nothing when the reply sent nil or no element.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ChildNodesPatternRecordSeq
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
Public Class ChildNodesPatternRequest
    
    ''' <summary>
    ''' Parameters for the pattern search, in the specialselection type namespace shared by the
    ''' ChildNodes classes.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable(Of Long), so leaving it unset sends nil rather than an id of 0.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Non-nullable Integer, so it is always written; an unset request sends 0.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' The search text. It is sent exactly as stored, with no trimming or escaping here; Nothing
    ''' becomes a nil element.
    ''' </summary>
    Private searchPatternField As String
    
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchPattern() As String
        Get
            ' Returns the stored text unchanged, Nothing included.
            Return Me.searchPatternField
        End Get
        Set
            Me.searchPatternField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LinkedChildNodesAllLinkingTargetShortCutRequest
    
    ''' <summary>
    ''' Parameters for the linked child-node query keyed by a shortcut id. childNodes is a plain
    ''' Boolean, so an unset request sends False, never nil.
    ''' </summary>
    Private childNodesField As Boolean
    
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable, so a request with no target sends nil; assign a Long to send a real id.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Nullable(Of Long): HasValue False sends nil, and that differs on the wire from sending 0.
    ''' </summary>
    Private parentNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Integer with no null state; 0 is sent when never assigned.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' A plain Long, unlike the Nullable shortCutId in ShortCuts2Record, so it can't be left
    ''' absent; if unset it goes out as 0.
    ''' </summary>
    Private shortCutIdField As Long
    
    '''<remarks/>
    Public Property childNodes() As Boolean
        Get
            Return Me.childNodesField
        End Get
        Set
            Me.childNodesField = value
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId() As System.Nullable(Of Long)
        Get
            Return Me.parentNodeIdField
        End Get
        Set
            Me.parentNodeIdField = value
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
    Public Property shortCutId() As Long
        Get
            Return Me.shortCutIdField
        End Get
        Set
            ' Any Long is accepted; no check ties this value to an id that exists.
            Me.shortCutIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTargetShortCut2Record
    
    ''' <summary>
    ''' One node in the shortcut-filtered child-node reply; the name is Nothing when the reply sent
    ''' nil.
    ''' </summary>
    Private assemblyGroupNameField As String
    
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nullable(Of Boolean) has three states: True, False and Nothing. In a Visual Basic If, a
    ''' Nothing value acts as False, so "If hasChilds Then" can't tell "no children" from "not
    ''' reported"; test HasValue when that matters.
    ''' </summary>
    Private hasChildsField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Nullable(Of Long); HasValue False means the reply carried no parent id for this record.
    ''' </summary>
    Private parentNodeIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupName() As String
        Get
            Return Me.assemblyGroupNameField
        End Get
        Set
            Me.assemblyGroupNameField = value
        End Set
    End Property
    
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
    Public Property hasChilds() As System.Nullable(Of Boolean)
        Get
            ' Returns the Nullable unchanged; reading .Value on it throws
            ' InvalidOperationException when HasValue is False.
            Return Me.hasChildsField
        End Get
        Set
            Me.hasChildsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId() As System.Nullable(Of Long)
        Get
            Return Me.parentNodeIdField
        End Get
        Set
            Me.parentNodeIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTargetShortCut2RecordSeq
    
    ''' <summary>
    ''' Array of shortcut-variant records; it can be Nothing or zero-length independently of
    ''' emptyField.
    ''' </summary>
    Private arrayField() As ChildNodesAllLinkingTargetShortCut2Record
    
    ''' <summary>
    ''' Set on its own, never derived from arrayField, so a reader should not rely on it alone
    ''' before indexing the array.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ChildNodesAllLinkingTargetShortCut2Record()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Stores the array reference passed in, not a copy, so later changes by the caller are
            ' seen here.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTargetShortCut2Response
    
    ''' <summary>
    ''' May be Nothing, so test it before reaching for data.array.
    ''' </summary>
    Private dataField As ChildNodesAllLinkingTargetShortCut2RecordSeq
    
    ''' <summary>
    ''' An Integer with no null state; a missing element leaves it at 0.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Nothing when the reply carries no text.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ChildNodesAllLinkingTargetShortCut2RecordSeq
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
Public Class ChildNodesAllLinkingTargetShortCut2Request
    
    ''' <summary>
    ''' Parameters for the shortcut child-node query. Unlike the Linked variant it has no country or
    ''' linkingTargetId members, so those are never sent by this type. childNodes defaults to False.
    ''' </summary>
    Private childNodesField As Boolean
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Nullable(Of Long); leave it unset to send nil rather than 0.
    ''' </summary>
    Private parentNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Plain Integer, so 0 is sent when never set.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Plain Long with no null state; an unset request sends 0.
    ''' </summary>
    Private shortCutIdField As Long
    
    '''<remarks/>
    Public Property childNodes() As Boolean
        Get
            Return Me.childNodesField
        End Get
        Set
            Me.childNodesField = value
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
    Public Property linkingTargetType() As String
        Get
            Return Me.linkingTargetTypeField
        End Get
        Set
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId() As System.Nullable(Of Long)
        Get
            Return Me.parentNodeIdField
        End Get
        Set
            Me.parentNodeIdField = value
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
    Public Property shortCutId() As Long
        Get
            Return Me.shortCutIdField
        End Get
        Set
            ' Accepts any Long without checking it.
            Me.shortCutIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LinkedChildNodesAllLinkingTargetRequest
    
    ''' <summary>
    ''' Same members as LinkedChildNodesAllLinkingTargetShortCutRequest except shortCutId.
    ''' childNodes is a Boolean that defaults to False.
    ''' </summary>
    Private childNodesField As Boolean
    
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable, so an unset target goes out as nil instead of 0.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Nullable(Of Long): HasValue False sends nil, which differs on the wire from 0.
    ''' </summary>
    Private parentNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Integer with no null state; defaults to 0.
    ''' </summary>
    Private providerField As Integer
    
    '''<remarks/>
    Public Property childNodes() As Boolean
        Get
            Return Me.childNodesField
        End Get
        Set
            Me.childNodesField = value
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
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId() As System.Nullable(Of Long)
        Get
            Return Me.parentNodeIdField
        End Get
        Set
            Me.parentNodeIdField = value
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTarget2Record
    
    ''' <summary>
    ''' One node in the child-node reply; the field set matches
    ''' ChildNodesAllLinkingTargetShortCut2Record, but it is a separate class, so values can't be
    ''' assigned between the two without copying members.
    ''' </summary>
    Private assemblyGroupNameField As String
    
    Private assemblyGroupNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Three-state flag: in a Visual Basic If a Nothing value reads as False, so check HasValue to
    ''' tell "unknown" from False.
    ''' </summary>
    Private hasChildsField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Nullable(Of Long); reading Value when HasValue is False throws InvalidOperationException.
    ''' </summary>
    Private parentNodeIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assemblyGroupName() As String
        Get
            Return Me.assemblyGroupNameField
        End Get
        Set
            Me.assemblyGroupNameField = value
        End Set
    End Property
    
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
    Public Property hasChilds() As System.Nullable(Of Boolean)
        Get
            Return Me.hasChildsField
        End Get
        Set
            Me.hasChildsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId() As System.Nullable(Of Long)
        Get
            Return Me.parentNodeIdField
        End Get
        Set
            Me.parentNodeIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTarget2RecordSeq
    
    ''' <summary>
    ''' May be Nothing or zero-length; the empty flag beside it is not updated when this field
    ''' changes.
    ''' </summary>
    Private arrayField() As ChildNodesAllLinkingTarget2Record
    
    ''' <summary>
    ''' Defaults to False and changes only when set directly or by deserialization.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ChildNodesAllLinkingTarget2Record()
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ChildNodesAllLinkingTarget2Response
    
    ''' <summary>
    ''' Test for Nothing before reading data.array; a nil in the reply leaves it Nothing.
    ''' </summary>
    Private dataField As ChildNodesAllLinkingTarget2RecordSeq
    
    ''' <summary>
    ''' Integer with no null state; 0 when the reply omits it.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Nothing when no text came back.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ChildNodesAllLinkingTarget2RecordSeq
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
Public Class ChildNodesAllLinkingTarget2Request
    
    ''' <summary>
    ''' Parameters for the child-node query without a shortcut. It lacks the country and
    ''' linkingTargetId members of LinkedChildNodesAllLinkingTargetRequest. childNodes defaults to
    ''' False.
    ''' </summary>
    Private childNodesField As Boolean
    
    Private langField As String
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Nullable(Of Long), so an unset parent goes out as nil.
    ''' </summary>
    Private parentNodeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Plain Integer; 0 when never assigned.
    ''' </summary>
    Private providerField As Integer
    
    '''<remarks/>
    Public Property childNodes() As Boolean
        Get
            Return Me.childNodesField
        End Get
        Set
            Me.childNodesField = value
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
    Public Property linkingTargetType() As String
        Get
            Return Me.linkingTargetTypeField
        End Get
        Set
            Me.linkingTargetTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property parentNodeId() As System.Nullable(Of Long)
        Get
            Return Me.parentNodeIdField
        End Get
        Set
            Me.parentNodeIdField = value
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LinkedShortCutsRequest
    
    ''' <summary>
    ''' Parameters for the linked shortcut list, in the assemblygroupselection namespace like
    ''' ShortCuts2Request, which has no country or linkingTargetId members.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable(Of Long); HasValue False sends nil rather than 0.
    ''' </summary>
    Private linkingTargetIdField As System.Nullable(Of Long)
    
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Integer with no null state, so 0 is sent when unset.
    ''' </summary>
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ShortCuts2Record
    
    ''' <summary>
    ''' Nullable here, while the request classes declare shortCutId as a plain Long. Passing a
    ''' received id on means reading .Value, which throws InvalidOperationException when HasValue is
    ''' False, so check HasValue or pick a fallback first.
    ''' </summary>
    Private shortCutIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Display text for the shortcut; Nothing when the reply sent nil.
    ''' </summary>
    Private shortCutNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property shortCutId() As System.Nullable(Of Long)
        Get
            Return Me.shortCutIdField
        End Get
        Set
            Me.shortCutIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property shortCutName() As String
        Get
            Return Me.shortCutNameField
        End Get
        Set
            Me.shortCutNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ShortCuts2RecordSeq
    
    ''' <summary>
    ''' Array of shortcut records; it may be Nothing or zero-length regardless of emptyField.
    ''' </summary>
    Private arrayField() As ShortCuts2Record
    
    ''' <summary>
    ''' Independent of arrayField; assigning the array leaves this flag as it was.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ShortCuts2Record()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Stores the caller's array reference as-is.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ShortCuts2Response
    
    ''' <summary>
    ''' Wrapper for the shortcut records; it may be Nothing, so check it before reading data.array.
    ''' </summary>
    Private dataField As ShortCuts2RecordSeq
    
    ''' <summary>
    ''' Integer with no null state; 0 if absent from the reply.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Nothing when the reply has no status text.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ShortCuts2RecordSeq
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://assemblygroupselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ShortCuts2Request
    
    ''' <summary>
    ''' Only three members: no country or linkingTargetId, unlike LinkedShortCutsRequest.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' String sent as stored; Nothing becomes a nil element because the property is marked
    ''' IsNullable.
    ''' </summary>
    Private linkingTargetTypeField As String
    
    ''' <summary>
    ''' Plain Integer, always written, 0 by default.
    ''' </summary>
    Private providerField As Integer
    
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MarkByIdResponse
    
    ''' <summary>
    ''' Reply for the mark lookup, in the carselection type namespace. Its data property holds a
    ''' MarkByIdRecordSeq reference that stays Nothing when the reply carries nil.
    ''' </summary>
    Private dataField As MarkByIdRecordSeq
    
    ''' <summary>
    ''' Integer with no null state; 0 when the reply leaves it out.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Nothing when the reply has no text.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As MarkByIdRecordSeq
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MarkByIdRequest
    
    ''' <summary>
    ''' Parameters for the mark lookup; country is Nothing until set and then goes out as nil.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Plain Boolean, so an unset request sends False, never nil.
    ''' </summary>
    Private linkedField As Boolean
    
    ''' <summary>
    ''' Plain Long with no null state; an unset request asks for id 0.
    ''' </summary>
    Private markIdField As Long
    
    ''' <summary>
    ''' Integer with no null state, so 0 is sent when never assigned.
    ''' </summary>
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
    Public Property linked() As Boolean
        Get
            Return Me.linkedField
        End Get
        Set
            Me.linkedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property markId() As Long
        Get
            Return Me.markIdField
        End Get
        Set
            ' Stores any Long, including 0 and negatives, without validation.
            Me.markIdField = value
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
