' Calls remote SOAP RPC operations for motor, engine and vendor lookups, each exposed three ways:
' a blocking function that sends one request object and casts the first returned value, an
' asynchronous Sub pair that starts the same call, and a private completion handler that turns the
' framework's result into a typed event. Every asynchronous call goes through the base proxy's
' InvokeAsync, which later runs the handler held in a per-operation delegate field; that field is
' filled on first use and reused afterwards. A subscriber must be attached to the Completed event
' by the time a call finishes, or its outcome is dropped. Option Strict Off allows implicit
' conversions, though each result here uses an explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Private Sub OngetMotorsByCarTypeManuIdTermOperationCompleted(ByVal arg As Object)
        ' Runs on the context InvokeAsync captured when the call began, such as the starting UI
        ' thread. Testing the event's hidden backing delegate skips building event arguments when
        ' nobody has subscribed; in that case the result, including any error, is discarded.
        If (Not (Me.getMotorsByCarTypeManuIdTermCompletedEvent) Is Nothing) Then
            ' The base proxy hands an InvokeCompletedEventArgs to its callback, so this cast is
            ' expected to succeed. Results holds the deserialized return values, Error is set when
            ' the call failed, and Cancelled is set when the call was stopped through CancelAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four parts are passed on unchanged, so a subscriber should look at the error and
            ' the cancellation flag before using the result, and can use the user state to match
            ' this completion to the call that started it.
            RaiseEvent getMotorsByCarTypeManuIdTermCompleted(Me, New getMotorsByCarTypeManuIdTermCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorsByCarTypeManuIdTerm2(ByVal in0 As MotorsByCarTypeManuIdTerm2Request) As <System.Xml.Serialization.SoapElementAttribute("getMotorsByCarTypeManuIdTerm2Return")> MotorsByCarTypeManuIdTerm2Response
        ' Blocks until the server replies. Invoke serializes in0 as the single RPC parameter under
        ' the request namespace with an empty SOAP action; a SOAP fault or transport failure
        ' surfaces as an exception thrown from here, not as a return value.
        Dim results() As Object = Me.Invoke("getMotorsByCarTypeManuIdTerm2", New Object() {in0})
        ' The reply carries one return element, named by the SoapElement attribute, which arrives
        ' as the first array item; a nil element makes the cast yield Nothing, and a different
        ' type raises InvalidCastException.
        Return CType(results(0),MotorsByCarTypeManuIdTerm2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getMotorsByCarTypeManuIdTerm2Async(ByVal in0 As MotorsByCarTypeManuIdTerm2Request)
        ' Passing Nothing as user state leaves this call without a token, so a subscriber cannot
        ' tell it apart from other calls started through this overload.
        Me.getMotorsByCarTypeManuIdTerm2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getMotorsByCarTypeManuIdTerm2Async(ByVal in0 As MotorsByCarTypeManuIdTerm2Request, ByVal userState As Object)
        ' The callback delegate is created lazily on the first asynchronous call and then kept, so
        ' later calls reuse it. The check and assignment are not locked; two threads racing here
        ' would each build a delegate pointing at the same handler, and either may be kept.
        If (Me.getMotorsByCarTypeManuIdTerm2OperationCompleted Is Nothing) Then
            Me.getMotorsByCarTypeManuIdTerm2OperationCompleted = AddressOf Me.OngetMotorsByCarTypeManuIdTerm2OperationCompleted
        End If
        ' Returns at once; the request is sent in the background and, when it finishes, the stored
        ' delegate runs the completion handler below with the user state given here.
        Me.InvokeAsync("getMotorsByCarTypeManuIdTerm2", New Object() {in0}, Me.getMotorsByCarTypeManuIdTerm2OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetMotorsByCarTypeManuIdTerm2OperationCompleted(ByVal arg As Object)
        ' Mirrors the other handlers; the arguments are built only when at least one handler is
        ' attached to the second-version motor search event.
        If (Not (Me.getMotorsByCarTypeManuIdTerm2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event argument type is specific to this operation, so subscribers read a
            ' MotorsByCarTypeManuIdTerm2Response-shaped result from it rather than a raw object
            ' array.
            RaiseEvent getMotorsByCarTypeManuIdTerm2Completed(Me, New getMotorsByCarTypeManuIdTerm2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getEngineIdsByTecDocEngineNo(ByVal in0 As EngineIdsByTecDocEngineNoRequest) As <System.Xml.Serialization.SoapElementAttribute("getEngineIdsByTecDocEngineNoReturn")> EngineIdsByTecDocEngineNoResponse
        ' The operation name string must match the server's operation exactly; a mismatch fails at
        ' call time, not at compile time.
        Dim results() As Object = Me.Invoke("getEngineIdsByTecDocEngineNo", New Object() {in0})
        ' Same first-item rule as the other functions: element 0 is the engine-ID response, or
        ' Nothing when the server sends nil.
        Return CType(results(0),EngineIdsByTecDocEngineNoResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getEngineIdsByTecDocEngineNoAsync(ByVal in0 As EngineIdsByTecDocEngineNoRequest)
        ' Delegates to the two-argument overload so the lazy delegate setup exists in one place
        ' for this operation.
        Me.getEngineIdsByTecDocEngineNoAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getEngineIdsByTecDocEngineNoAsync(ByVal in0 As EngineIdsByTecDocEngineNoRequest, ByVal userState As Object)
        ' Shares the lazy-initialization rule of the other operations; each operation keeps its
        ' own delegate field, so starting one operation never touches another's callback.
        If (Me.getEngineIdsByTecDocEngineNoOperationCompleted Is Nothing) Then
            Me.getEngineIdsByTecDocEngineNoOperationCompleted = AddressOf Me.OngetEngineIdsByTecDocEngineNoOperationCompleted
        End If
        ' The request array holds exactly one element because every operation here takes a single
        ' request object named in0.
        Me.InvokeAsync("getEngineIdsByTecDocEngineNo", New Object() {in0}, Me.getEngineIdsByTecDocEngineNoOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetEngineIdsByTecDocEngineNoOperationCompleted(ByVal arg As Object)
        ' With no subscriber the engine-ID result and any error are silently lost, since nothing
        ' else observes the completed call.
        If (Not (Me.getEngineIdsByTecDocEngineNoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getEngineIdsByTecDocEngineNoCompleted(Me, New getEngineIdsByTecDocEngineNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorByIds(ByVal in0 As MotorByIdsRequest) As <System.Xml.Serialization.SoapElementAttribute("getMotorByIdsReturn")> MotorByIdsResponse
        ' Sends a MotorByIdsRequest and waits for the reply on the calling thread.
        Dim results() As Object = Me.Invoke("getMotorByIds", New Object() {in0})
        ' MotorByIdsResponse is also the return type of the string-list variant, so both lookups
        ' yield the same result shape.
        Return CType(results(0),MotorByIdsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getMotorByIdsAsync(ByVal in0 As MotorByIdsRequest)
        Me.getMotorByIdsAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getMotorByIdsAsync(ByVal in0 As MotorByIdsRequest, ByVal userState As Object)
        ' Filled once per proxy instance and reused for every later asynchronous motor-by-IDs
        ' call.
        If (Me.getMotorByIdsOperationCompleted Is Nothing) Then
            Me.getMotorByIdsOperationCompleted = AddressOf Me.OngetMotorByIdsOperationCompleted
        End If
        ' The user state travels with the call and comes back unchanged in the completed event,
        ' which is how overlapping calls can be told apart.
        Me.InvokeAsync("getMotorByIds", New Object() {in0}, Me.getMotorByIdsOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetMotorByIdsOperationCompleted(ByVal arg As Object)
        ' Runs after getMotorByIds finishes in the background; it raises the event only when a
        ' handler is attached.
        If (Not (Me.getMotorByIdsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMotorByIdsCompleted(Me, New getMotorByIdsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorByIdsStringList(ByVal in0 As MotorByIdsStringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getMotorByIdsStringListReturn")> MotorByIdsResponse
        ' A different RPC operation from getMotorByIds that takes its IDs through a string-list
        ' request type.
        Dim results() As Object = Me.Invoke("getMotorByIdsStringList", New Object() {in0})
        ' Casts to MotorByIdsResponse, the same type getMotorByIds returns, so callers can handle
        ' either reply with one code path.
        Return CType(results(0),MotorByIdsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getMotorByIdsStringListAsync(ByVal in0 As MotorByIdsStringListRequest)
        Me.getMotorByIdsStringListAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getMotorByIdsStringListAsync(ByVal in0 As MotorByIdsStringListRequest, ByVal userState As Object)
        ' This operation has its own delegate field and handler, separate from getMotorByIds, so
        ' each raises its own Completed event even though the result types match.
        If (Me.getMotorByIdsStringListOperationCompleted Is Nothing) Then
            Me.getMotorByIdsStringListOperationCompleted = AddressOf Me.OngetMotorByIdsStringListOperationCompleted
        End If
        Me.InvokeAsync("getMotorByIdsStringList", New Object() {in0}, Me.getMotorByIdsStringListOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetMotorByIdsStringListOperationCompleted(ByVal arg As Object)
        ' Subscribers to getMotorByIdsCompleted are not notified here; only the string-list event
        ' is raised.
        If (Not (Me.getMotorByIdsStringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMotorByIdsStringListCompleted(Me, New getMotorByIdsStringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorByIds2(ByVal in0 As MotorByIds2Request) As <System.Xml.Serialization.SoapElementAttribute("getMotorByIds2Return")> MotorByIds2Response
        ' Second-version lookup with its own request type and a MotorByIds2Response reply.
        Dim results() As Object = Me.Invoke("getMotorByIds2", New Object() {in0})
        ' MotorByIds2Response is shared with the string-list and single variants below, so all
        ' three replies have one shape.
        Return CType(results(0),MotorByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getMotorByIds2Async(ByVal in0 As MotorByIds2Request)
        Me.getMotorByIds2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getMotorByIds2Async(ByVal in0 As MotorByIds2Request, ByVal userState As Object)
        ' Lazy setup scoped to this operation's delegate field.
        If (Me.getMotorByIds2OperationCompleted Is Nothing) Then
            Me.getMotorByIds2OperationCompleted = AddressOf Me.OngetMotorByIds2OperationCompleted
        End If
        Me.InvokeAsync("getMotorByIds2", New Object() {in0}, Me.getMotorByIds2OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetMotorByIds2OperationCompleted(ByVal arg As Object)
        ' Raised only for getMotorByIds2 calls; the variants sharing its response type raise their
        ' own events.
        If (Not (Me.getMotorByIds2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMotorByIds2Completed(Me, New getMotorByIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorByIds2StringList(ByVal in0 As MotorByIds2StringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getMotorByIds2StringListReturn")> MotorByIds2Response
        ' Same response type as getMotorByIds2, reached through a string-list request and a
        ' distinct operation name.
        Dim results() As Object = Me.Invoke("getMotorByIds2StringList", New Object() {in0})
        ' A nil return element yields Nothing here rather than an empty response object.
        Return CType(results(0),MotorByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getMotorByIds2StringListAsync(ByVal in0 As MotorByIds2StringListRequest)
        Me.getMotorByIds2StringListAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getMotorByIds2StringListAsync(ByVal in0 As MotorByIds2StringListRequest, ByVal userState As Object)
        ' Reuses the delegate once created; the handler it points to raises only the string-list
        ' event.
        If (Me.getMotorByIds2StringListOperationCompleted Is Nothing) Then
            Me.getMotorByIds2StringListOperationCompleted = AddressOf Me.OngetMotorByIds2StringListOperationCompleted
        End If
        Me.InvokeAsync("getMotorByIds2StringList", New Object() {in0}, Me.getMotorByIds2StringListOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetMotorByIds2StringListOperationCompleted(ByVal arg As Object)
        If (Not (Me.getMotorByIds2StringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMotorByIds2StringListCompleted(Me, New getMotorByIds2StringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorByIds2Single(ByVal in0 As MotorByIds2SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getMotorByIds2SingleReturn")> MotorByIds2Response
        ' Sends a single-item request yet expects the same MotorByIds2Response as the list-based
        ' variants.
        Dim results() As Object = Me.Invoke("getMotorByIds2Single", New Object() {in0})
        ' Any non-matching response type makes this cast throw InvalidCastException on the calling
        ' thread.
        Return CType(results(0),MotorByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getMotorByIds2SingleAsync(ByVal in0 As MotorByIds2SingleRequest)
        Me.getMotorByIds2SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getMotorByIds2SingleAsync(ByVal in0 As MotorByIds2SingleRequest, ByVal userState As Object)
        ' First asynchronous use creates the delegate; later calls skip this branch.
        If (Me.getMotorByIds2SingleOperationCompleted Is Nothing) Then
            Me.getMotorByIds2SingleOperationCompleted = AddressOf Me.OngetMotorByIds2SingleOperationCompleted
        End If
        Me.InvokeAsync("getMotorByIds2Single", New Object() {in0}, Me.getMotorByIds2SingleOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetMotorByIds2SingleOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the completed single lookup, including any error, is dropped.
        If (Not (Me.getMotorByIds2SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMotorByIds2SingleCompleted(Me, New getMotorByIds2SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVendorIds(ByVal in0 As VendorIdsRequest) As <System.Xml.Serialization.SoapElementAttribute("getVendorIdsReturn")> VendorIdsResponse
        ' Vendor lookup with its own request and response types; like every function here it
        ' blocks until the reply or a fault arrives.
        Dim results() As Object = Me.Invoke("getVendorIds", New Object() {in0})
        Return CType(results(0),VendorIdsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVendorIdsAsync(ByVal in0 As VendorIdsRequest)
        Me.getVendorIdsAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVendorIdsAsync(ByVal in0 As VendorIdsRequest, ByVal userState As Object)
        ' Initialized on first use and kept for the proxy's lifetime.
        If (Me.getVendorIdsOperationCompleted Is Nothing) Then
            Me.getVendorIdsOperationCompleted = AddressOf Me.OngetVendorIdsOperationCompleted
        End If
        Me.InvokeAsync("getVendorIds", New Object() {in0}, Me.getVendorIdsOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetVendorIdsOperationCompleted(ByVal arg As Object)
        ' Raises getVendorIdsCompleted only when handlers are attached.
        If (Not (Me.getVendorIdsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVendorIdsCompleted(Me, New getVendorIdsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVendorIds2(ByVal in0 As VendorIds2Request) As <System.Xml.Serialization.SoapElementAttribute("getVendorIds2Return")> VendorIds2Response
        ' Second-version vendor lookup, separate from getVendorIds in operation name, request type
        ' and response type.
        Dim results() As Object = Me.Invoke("getVendorIds2", New Object() {in0})
        Return CType(results(0),VendorIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVendorIds2Async(ByVal in0 As VendorIds2Request)
        ' Starts the call with no user state, so its completion cannot be matched by token.
        Me.getVendorIds2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVendorIds2Async(ByVal in0 As VendorIds2Request, ByVal userState As Object)
        If (Me.getVendorIds2OperationCompleted Is Nothing) Then
            Me.getVendorIds2OperationCompleted = AddressOf Me.OngetVendorIds2OperationCompleted
        End If
        ' Hands the request, the stored callback and the user state to InvokeAsync, which returns
        ' before the reply arrives.
        Me.InvokeAsync("getVendorIds2", New Object() {in0}, Me.getVendorIds2OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OngetVendorIds2OperationCompleted(ByVal arg As Object)
        ' Final handler in this part of the class; it follows the same subscriber check, cast and
        ' event-raise sequence as the others.
        If (Not (Me.getVendorIds2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVendorIds2Completed(Me, New getVendorIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
