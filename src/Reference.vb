' Defines the SOAP-encoded request and response types for the dynamic address and language calls,
' and a client proxy that sends six RPC operations over HTTP. Each operation has a blocking method
' that passes its single argument to Invoke and casts the first result. Each also has two Async
' overloads that go through InvokeAsync and route completion into a private handler, which raises
' a typed Completed event. The request and response classes are field-backed properties that
' XmlSerializer reads and writes according to their SOAP encoding attributes. Besides its events,
' the proxy keeps one lazily created callback delegate per operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(DynamicAddressResponse))>  _
Public Class DynamicAddressResponseSrc
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233")>  _
Public Class DynamicAddressResponse
    Inherits DynamicAddressResponseSrc
    
    ''' <summary>
    ''' Holds the reply status code. As an Integer it defaults to 0 and is always serialized, so a
    ''' missing element and a zero value look the same to callers.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Backs statusText. It may be Nothing when the reply carries a nil element.
    ''' </summary>
    Private statusTextField As String
    
    ''' <summary>
    ''' Echoes the validity window as an Integer. No range check is made here, so zero or negative
    ''' values pass through as received.
    ''' </summary>
    Private validityHoursField As Integer
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            ' Plain accessors with no validation; XmlSerializer uses them to fill and read the
            ' field.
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
            ' Because of IsNullable:=true, Nothing is written as an element marked xsi:nil instead
            ' of being left out of the message.
            Return Me.statusTextField
        End Get
        Set
            Me.statusTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property validityHours() As Integer
        Get
            ' Any Integer is accepted in both directions; any limit on the value is left to the
            ' service.
            Return Me.validityHoursField
        End Get
        Set
            Me.validityHoursField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(DynamicAddressRequest)),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DynamicAddressRequestSrc
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DynamicAddressRequest
    Inherits DynamicAddressRequestSrc
    
    ''' <summary>
    ''' The address string sent to the service. Nothing is serialized as a nil element because of
    ''' the attribute on its property.
    ''' </summary>
    Private addressField As String
    
    ''' <summary>
    ''' Provider id sent with the request. It defaults to 0 if the caller never sets it, and 0 is
    ''' still transmitted.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Requested validity window in the request. Like the other Integer fields it is always
    ''' serialized, even when left at 0.
    ''' </summary>
    Private validityHoursField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property address() As String
        Get
            Return Me.addressField
        End Get
        Set
            ' The value is stored as given, with no trimming or format check before it is sent.
            Me.addressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' There is no validation of the provider id on the client side.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property validityHours() As Integer
        Get
            Return Me.validityHoursField
        End Get
        Set
            ' Negative or zero values are sent unchanged.
            Me.validityHoursField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233")>  _
Public Class LanguagesRequest
    
    ''' <summary>
    ''' Language code for the languages request. It is serialized as nil when Nothing.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Provider id for the languages request. It defaults to 0 and is always sent.
    ''' </summary>
    Private providerField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            ' The string is kept exactly as set, so letter case and whitespace reach the service
            ' unchanged.
            Me.langField = value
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

Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of these callbacks is Nothing until the first Async call for its operation creates it.
    ''' After that, later async calls on the same proxy instance reuse it.
    ''' </summary>
    Private getArticleLinkedAllLinkingTarget2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private getArticleLinkedAllLinkingTargetManufacturerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getArticleLinkedAllLinkingTargetsByIds2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private getArticleLinkedAllLinkingTargetsByIds2SingleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getPegasusVersionInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback for addDynamicAddress completions, created on first use by addDynamicAddressAsync.
    ''' </summary>
    Private addDynamicAddressOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Event getArticleLinkedAllLinkingTarget2Completed As getArticleLinkedAllLinkingTarget2CompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleLinkedAllLinkingTargetManufacturerCompleted As getArticleLinkedAllLinkingTargetManufacturerCompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleLinkedAllLinkingTargetsByIds2Completed As getArticleLinkedAllLinkingTargetsByIds2CompletedEventHandler
    
    '''<remarks/>
    Public Event getArticleLinkedAllLinkingTargetsByIds2SingleCompleted As getArticleLinkedAllLinkingTargetsByIds2SingleCompletedEventHandler
    
    '''<remarks/>
    Public Event getPegasusVersionInfoCompleted As getPegasusVersionInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event addDynamicAddressCompleted As addDynamicAddressCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleLinkedAllLinkingTarget2(ByVal in0 As ArticleLinkedAllLinkingTarget2Request) As <System.Xml.Serialization.SoapElementAttribute("getArticleLinkedAllLinkingTarget2Return")> ArticleLinkedAllLinkingTargetResponse
        ' Invoke serializes in0 as the only RPC parameter under the namespaces from the
        ' SoapRpcMethod attribute, with an empty SOAPAction, and blocks until the reply arrives. A
        ' SOAP fault surfaces as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("getArticleLinkedAllLinkingTarget2", New Object() {in0})
        ' results(0) holds the deserialized return element
        ' getArticleLinkedAllLinkingTarget2Return. CType throws InvalidCastException if that
        ' element maps to a different type.
        Return CType(results(0),ArticleLinkedAllLinkingTargetResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleLinkedAllLinkingTarget2Async(ByVal in0 As ArticleLinkedAllLinkingTarget2Request)
        ' Delegates to the two-argument overload with no user state, so the Completed event
        ' reports UserState as Nothing.
        Me.getArticleLinkedAllLinkingTarget2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleLinkedAllLinkingTarget2Async(ByVal in0 As ArticleLinkedAllLinkingTarget2Request, ByVal userState As Object)
        ' Creates the callback delegate once, on the first async call, instead of allocating one
        ' for every request.
        If (Me.getArticleLinkedAllLinkingTarget2OperationCompleted Is Nothing) Then
            Me.getArticleLinkedAllLinkingTarget2OperationCompleted = AddressOf Me.OngetArticleLinkedAllLinkingTarget2OperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or an error arrives, the callback runs
        ' through the async operation created for this call, which posts it to the synchronization
        ' context captured here, such as a UI thread.
        Me.InvokeAsync("getArticleLinkedAllLinkingTarget2", New Object() {in0}, Me.getArticleLinkedAllLinkingTarget2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleLinkedAllLinkingTarget2OperationCompleted(ByVal arg As Object)
        ' getArticleLinkedAllLinkingTarget2CompletedEvent is the event's hidden backing field.
        ' When nobody has subscribed it is Nothing, and the result is dropped without building
        ' event args.
        If (Not (Me.getArticleLinkedAllLinkingTarget2CompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs built by the base class. Its Results array
            ' carries the reply, and Error or Cancelled is set instead when the call failed or was
            ' cancelled.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so handlers must
            ' check Error and Cancelled before reading a result.
            RaiseEvent getArticleLinkedAllLinkingTarget2Completed(Me, New getArticleLinkedAllLinkingTarget2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleLinkedAllLinkingTargetManufacturer(ByVal in0 As ArticleLinkedAllLinkingTargetManufacturerRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleLinkedAllLinkingTargetManufacturerReturn")> ArticleLinkedAllLinkingTargetManufacturerResponse
        ' Same blocking path as the other operations: one argument in, and the first element of
        ' the result array is the typed reply.
        Dim results() As Object = Me.Invoke("getArticleLinkedAllLinkingTargetManufacturer", New Object() {in0})
        Return CType(results(0),ArticleLinkedAllLinkingTargetManufacturerResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleLinkedAllLinkingTargetManufacturerAsync(ByVal in0 As ArticleLinkedAllLinkingTargetManufacturerRequest)
        Me.getArticleLinkedAllLinkingTargetManufacturerAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleLinkedAllLinkingTargetManufacturerAsync(ByVal in0 As ArticleLinkedAllLinkingTargetManufacturerRequest, ByVal userState As Object)
        If (Me.getArticleLinkedAllLinkingTargetManufacturerOperationCompleted Is Nothing) Then
            ' Lazily binds this operation's completion handler, following the same one-time
            ' pattern as the other operations.
            Me.getArticleLinkedAllLinkingTargetManufacturerOperationCompleted = AddressOf Me.OngetArticleLinkedAllLinkingTargetManufacturerOperationCompleted
        End If
        ' The operation name passed here must match the method carrying the SoapRpcMethod
        ' attribute, because the base class looks up the serialization metadata by that name.
        Me.InvokeAsync("getArticleLinkedAllLinkingTargetManufacturer", New Object() {in0}, Me.getArticleLinkedAllLinkingTargetManufacturerOperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleLinkedAllLinkingTargetManufacturerOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached, so an unobserved failure is
        ' silently discarded.
        If (Not (Me.getArticleLinkedAllLinkingTargetManufacturerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getArticleLinkedAllLinkingTargetManufacturerCompleted(Me, New getArticleLinkedAllLinkingTargetManufacturerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleLinkedAllLinkingTargetsByIds2(ByVal in0 As ArticleLinkedAllLinkingTargetsByIds2Request) As <System.Xml.Serialization.SoapElementAttribute("getArticleLinkedAllLinkingTargetsByIds2Return")> ArticleLinkedAllLinkingTargetsByIds2Response
        ' Sends the batch request and blocks until the service answers or throws.
        Dim results() As Object = Me.Invoke("getArticleLinkedAllLinkingTargetsByIds2", New Object() {in0})
        Return CType(results(0),ArticleLinkedAllLinkingTargetsByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleLinkedAllLinkingTargetsByIds2Async(ByVal in0 As ArticleLinkedAllLinkingTargetsByIds2Request)
        Me.getArticleLinkedAllLinkingTargetsByIds2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleLinkedAllLinkingTargetsByIds2Async(ByVal in0 As ArticleLinkedAllLinkingTargetsByIds2Request, ByVal userState As Object)
        If (Me.getArticleLinkedAllLinkingTargetsByIds2OperationCompleted Is Nothing) Then
            Me.getArticleLinkedAllLinkingTargetsByIds2OperationCompleted = AddressOf Me.OngetArticleLinkedAllLinkingTargetsByIds2OperationCompleted
        End If
        ' userState is kept with the pending call and comes back in the Completed event. It is
        ' also the key CancelAsync uses to find this call.
        Me.InvokeAsync("getArticleLinkedAllLinkingTargetsByIds2", New Object() {in0}, Me.getArticleLinkedAllLinkingTargetsByIds2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleLinkedAllLinkingTargetsByIds2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleLinkedAllLinkingTargetsByIds2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw completion data in the operation-specific event args before raising
            ' the event.
            RaiseEvent getArticleLinkedAllLinkingTargetsByIds2Completed(Me, New getArticleLinkedAllLinkingTargetsByIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleLinkedAllLinkingTargetsByIds2Single(ByVal in0 As ArticleLinkedAllLinkingTargetsByIds2SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleLinkedAllLinkingTargetsByIds2SingleReturn")> ArticleLinkedAllLinkingTargetsByIds2Response
        ' The single-target variant is sent under its own operation name but travels the same
        ' Invoke path.
        Dim results() As Object = Me.Invoke("getArticleLinkedAllLinkingTargetsByIds2Single", New Object() {in0})
        ' Returns the same response type as getArticleLinkedAllLinkingTargetsByIds2 even though
        ' the request type differs, so callers can share result handling between the two.
        Return CType(results(0),ArticleLinkedAllLinkingTargetsByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleLinkedAllLinkingTargetsByIds2SingleAsync(ByVal in0 As ArticleLinkedAllLinkingTargetsByIds2SingleRequest)
        Me.getArticleLinkedAllLinkingTargetsByIds2SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleLinkedAllLinkingTargetsByIds2SingleAsync(ByVal in0 As ArticleLinkedAllLinkingTargetsByIds2SingleRequest, ByVal userState As Object)
        If (Me.getArticleLinkedAllLinkingTargetsByIds2SingleOperationCompleted Is Nothing) Then
            Me.getArticleLinkedAllLinkingTargetsByIds2SingleOperationCompleted = AddressOf Me.OngetArticleLinkedAllLinkingTargetsByIds2SingleOperationCompleted
        End If
        ' Starts the call without blocking; completion arrives through
        ' OngetArticleLinkedAllLinkingTargetsByIds2SingleOperationCompleted.
        Me.InvokeAsync("getArticleLinkedAllLinkingTargetsByIds2Single", New Object() {in0}, Me.getArticleLinkedAllLinkingTargetsByIds2SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleLinkedAllLinkingTargetsByIds2SingleOperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleLinkedAllLinkingTargetsByIds2SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied as received, so a failed call still raises this event
            ' with no usable result.
            RaiseEvent getArticleLinkedAllLinkingTargetsByIds2SingleCompleted(Me, New getArticleLinkedAllLinkingTargetsByIds2SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getPegasusVersionInfo(ByVal in0 As VersionInfoRequest) As <System.Xml.Serialization.SoapElementAttribute("getPegasusVersionInfoReturn")> VersionInfoResponse
        ' Sends a VersionInfoRequest and waits for the version reply.
        Dim results() As Object = Me.Invoke("getPegasusVersionInfo", New Object() {in0})
        ' The return element is named getPegasusVersionInfoReturn in the response message, and its
        ' contents are cast to VersionInfoResponse.
        Return CType(results(0),VersionInfoResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getPegasusVersionInfoAsync(ByVal in0 As VersionInfoRequest)
        Me.getPegasusVersionInfoAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getPegasusVersionInfoAsync(ByVal in0 As VersionInfoRequest, ByVal userState As Object)
        If (Me.getPegasusVersionInfoOperationCompleted Is Nothing) Then
            Me.getPegasusVersionInfoOperationCompleted = AddressOf Me.OngetPegasusVersionInfoOperationCompleted
        End If
        ' Queues the version request; the proxy can start other async calls before this one
        ' completes.
        Me.InvokeAsync("getPegasusVersionInfo", New Object() {in0}, Me.getPegasusVersionInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OngetPegasusVersionInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.getPegasusVersionInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when getPegasusVersionInfoAsync was called, not on
            ' the network thread.
            RaiseEvent getPegasusVersionInfoCompleted(Me, New getPegasusVersionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function addDynamicAddress(ByVal in0 As DynamicAddressRequest) As <System.Xml.Serialization.SoapElementAttribute("addDynamicAddressReturn")> DynamicAddressResponse
        ' Sends a DynamicAddressRequest whose address, provider and validityHours fields become
        ' its SOAP-encoded parameter.
        Dim results() As Object = Me.Invoke("addDynamicAddress", New Object() {in0})
        ' The reply is deserialized into DynamicAddressResponse. XmlSerializer can find that type
        ' through the SoapInclude on DynamicAddressResponseSrc.
        Return CType(results(0),DynamicAddressResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub addDynamicAddressAsync(ByVal in0 As DynamicAddressRequest)
        Me.addDynamicAddressAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub addDynamicAddressAsync(ByVal in0 As DynamicAddressRequest, ByVal userState As Object)
        ' Created on the first asynchronous addDynamicAddress call and kept for the proxy's
        ' lifetime.
        If (Me.addDynamicAddressOperationCompleted Is Nothing) Then
            Me.addDynamicAddressOperationCompleted = AddressOf Me.OnaddDynamicAddressOperationCompleted
        End If
        ' Use a distinct userState object for each concurrent call if the calls must be told apart
        ' or cancelled one at a time.
        Me.InvokeAsync("addDynamicAddress", New Object() {in0}, Me.addDynamicAddressOperationCompleted, userState)
    End Sub
    
    Private Sub OnaddDynamicAddressOperationCompleted(ByVal arg As Object)
        ' The check runs when the call completes, so a handler attached after
        ' addDynamicAddressAsync but before completion is still notified.
        If (Not (Me.addDynamicAddressCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the proxy as sender, which lets one handler serve several proxy
            ' instances.
            RaiseEvent addDynamicAddressCompleted(Me, New addDynamicAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Shadows only redeclares the signature on this class. The call goes straight to the base
        ' implementation, which finds the pending call by the same userState object passed to an
        ' Async overload.
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing and the empty string return False early, before any URI parsing.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' New Uri throws UriFormatException for a relative or malformed string, so only absolute
        ' URLs get past this line.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class
