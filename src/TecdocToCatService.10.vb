' Wraps a set of remote SOAP operations about axles and motors as methods on a web service client,
' each exposed in a blocking form and an event-based asynchronous form. A blocking method hands
' its one request object to the base Invoke, waits for the reply, and casts the first returned
' element to the typed response. An Async method lazily binds a per-operation completion delegate,
' queues the call through InvokeAsync, and on completion a private handler repackages the outcome
' into a typed event-args object and raises the matching Completed event. Each delegate field and
' event is shared by every call to that operation on the same instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Binds the completion callback before queueing, so a result that arrives later always has a
    ''' handler to route it to the getAxleIdByKeyNumberCompleted event; userState comes back
    ''' unchanged in that event so the caller can tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub getAxleIdByKeyNumberAsync(ByVal in0 As AxleIdByKeyNumberRequest, ByVal userState As Object)
        If (Me.getAxleIdByKeyNumberOperationCompleted Is Nothing) Then
            ' The delegate is created only on the first call and the same instance is reused by
            ' every later call on this client, so repeated calls allocate nothing extra.
            Me.getAxleIdByKeyNumberOperationCompleted = AddressOf Me.OngetAxleIdByKeyNumberOperationCompleted
        End If
        ' The operation name string must match the name of a method in this class that carries a
        ' SOAP method attribute, because the base class looks up how to serialize the call by that
        ' name; the request is wrapped as the single parameter.
        Me.InvokeAsync("getAxleIdByKeyNumber", New Object() {in0}, Me.getAxleIdByKeyNumberOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the base class finishes an asynchronous getAxleIdByKeyNumber call; arg holds the
    ''' results, any error, the cancel flag and the caller's userState.
    ''' </summary>
    Private Sub OngetAxleIdByKeyNumberOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field for subscribers; with none attached the reply is simply
        ' dropped and the cast and event-args allocation are skipped.
        If (Not (Me.getAxleIdByKeyNumberCompletedEvent) Is Nothing) Then
            ' The base class always passes InvokeCompletedEventArgs here, so this cast holds as
            ' long as the method is only reached through the delegate bound above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through as received; any
            ' unpacking of Results into a typed value is left to the event-args class.
            RaiseEvent getAxleIdByKeyNumberCompleted(Me, New getAxleIdByKeyNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' An empty SOAP action and RPC style apply; the namespaces set the XML namespace of the
    ''' request and response wrapper elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleByIds(ByVal in0 As AxleByIdsRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleByIdsReturn")> AxleByIdsResponse
        ' Blocks until the reply is parsed; a SOAP fault or transport failure surfaces as an
        ' exception from Invoke rather than as a return value.
        Dim results() As Object = Me.Invoke("getAxleByIds", New Object() {in0})
        ' results(0) is the deserialized return element named by the SoapElement attribute; if its
        ' type differed, CType would throw InvalidCastException.
        Return CType(results(0),AxleByIdsResponse)
    End Function
    
    ''' <summary>
    ''' Shorthand that passes Nothing as userState, so a Completed handler for a call made this way
    ''' sees UserState as Nothing, e.g. getAxleByIdsAsync(req) leads to getAxleByIdsAsync(req,
    ''' Nothing) and the event later reports UserState Nothing.
    ''' </summary>
    Public Overloads Sub getAxleByIdsAsync(ByVal in0 As AxleByIdsRequest)
        Me.getAxleByIdsAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getAxleByIdsAsync(ByVal in0 As AxleByIdsRequest, ByVal userState As Object)
        ' Same lazy binding as for the other operations: one delegate per operation per client
        ' instance, created on first use.
        If (Me.getAxleByIdsOperationCompleted Is Nothing) Then
            Me.getAxleByIdsOperationCompleted = AddressOf Me.OngetAxleByIdsOperationCompleted
        End If
        ' Returns at once; the outcome is delivered only through OngetAxleByIdsOperationCompleted
        ' and the getAxleByIdsCompleted event.
        Me.InvokeAsync("getAxleByIds", New Object() {in0}, Me.getAxleByIdsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleByIdsOperationCompleted(ByVal arg As Object)
        ' No subscribers means the outcome, including any error, is discarded silently.
        If (Not (Me.getAxleByIdsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed call still raises the event, with Error set, so handlers must check Error
            ' and Cancelled before reading a result.
            RaiseEvent getAxleByIdsCompleted(Me, New getAxleByIdsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same namespaces and RPC style as getAxleByIds, but sends a different operation name
    ''' and request type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleByIdsStringList(ByVal in0 As AxleByIdsStringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleByIdsStringListReturn")> AxleByIdsResponse
        ' Takes a string-list request yet deserializes into the same AxleByIdsResponse type as
        ' getAxleByIds, so both can be consumed by the same code.
        Dim results() As Object = Me.Invoke("getAxleByIdsStringList", New Object() {in0})
        Return CType(results(0),AxleByIdsResponse)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState, as in the other single-argument Async overloads.
    ''' </summary>
    Public Overloads Sub getAxleByIdsStringListAsync(ByVal in0 As AxleByIdsStringListRequest)
        Me.getAxleByIdsStringListAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getAxleByIdsStringListAsync(ByVal in0 As AxleByIdsStringListRequest, ByVal userState As Object)
        ' The completion delegate is separate from getAxleByIds' delegate, so completions of the
        ' two operations raise different events even though both return AxleByIdsResponse.
        If (Me.getAxleByIdsStringListOperationCompleted Is Nothing) Then
            Me.getAxleByIdsStringListOperationCompleted = AddressOf Me.OngetAxleByIdsStringListOperationCompleted
        End If
        Me.InvokeAsync("getAxleByIdsStringList", New Object() {in0}, Me.getAxleByIdsStringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleByIdsStringListOperationCompleted(ByVal arg As Object)
        ' Only raises getAxleByIdsStringListCompleted; handlers attached to getAxleByIdsCompleted
        ' are not called for this operation.
        If (Not (Me.getAxleByIdsStringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxleByIdsStringListCompleted(Me, New getAxleByIdsStringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Second axle lookup variant with its own request and response types.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleByIds2(ByVal in0 As AxleByIds2Request) As <System.Xml.Serialization.SoapElementAttribute("getAxleByIds2Return")> AxleByIds2Response
        ' The name passed here selects the operation on the server; renaming it without renaming
        ' the method would break the base class's lookup.
        Dim results() As Object = Me.Invoke("getAxleByIds2", New Object() {in0})
        Return CType(results(0),AxleByIds2Response)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub getAxleByIds2Async(ByVal in0 As AxleByIds2Request)
        Me.getAxleByIds2Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getAxleByIds2Async(ByVal in0 As AxleByIds2Request, ByVal userState As Object)
        ' The delegate is bound once and kept for the life of the client instance.
        If (Me.getAxleByIds2OperationCompleted Is Nothing) Then
            Me.getAxleByIds2OperationCompleted = AddressOf Me.OngetAxleByIds2OperationCompleted
        End If
        Me.InvokeAsync("getAxleByIds2", New Object() {in0}, Me.getAxleByIds2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleByIds2OperationCompleted(ByVal arg As Object)
        ' The event's backing field is read once per completion; subscribers added after the call
        ' was queued still receive the result.
        If (Not (Me.getAxleByIds2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxleByIds2Completed(Me, New getAxleByIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' String-list form of getAxleByIds2.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleByIds2StringList(ByVal in0 As AxleByIds2StringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleByIds2StringListReturn")> AxleByIds2Response
        ' Returns the same AxleByIds2Response type as getAxleByIds2 and getAxleByIds2Single.
        Dim results() As Object = Me.Invoke("getAxleByIds2StringList", New Object() {in0})
        Return CType(results(0),AxleByIds2Response)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub getAxleByIds2StringListAsync(ByVal in0 As AxleByIds2StringListRequest)
        Me.getAxleByIds2StringListAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getAxleByIds2StringListAsync(ByVal in0 As AxleByIds2StringListRequest, ByVal userState As Object)
        ' Keeps a delegate distinct from the other AxleByIds2 operations, so each raises its own
        ' Completed event.
        If (Me.getAxleByIds2StringListOperationCompleted Is Nothing) Then
            Me.getAxleByIds2StringListOperationCompleted = AddressOf Me.OngetAxleByIds2StringListOperationCompleted
        End If
        Me.InvokeAsync("getAxleByIds2StringList", New Object() {in0}, Me.getAxleByIds2StringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleByIds2StringListOperationCompleted(ByVal arg As Object)
        ' Without subscribers the completed call leaves no trace.
        If (Not (Me.getAxleByIds2StringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxleByIds2StringListCompleted(Me, New getAxleByIds2StringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single-item form that shares its response type with the other two AxleByIds2 operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleByIds2Single(ByVal in0 As AxleByIds2SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleByIds2SingleReturn")> AxleByIds2Response
        ' Blocks the calling thread for the whole round trip.
        Dim results() As Object = Me.Invoke("getAxleByIds2Single", New Object() {in0})
        Return CType(results(0),AxleByIds2Response)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub getAxleByIds2SingleAsync(ByVal in0 As AxleByIds2SingleRequest)
        Me.getAxleByIds2SingleAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getAxleByIds2SingleAsync(ByVal in0 As AxleByIds2SingleRequest, ByVal userState As Object)
        ' Lazily creates the completion delegate on the first call.
        If (Me.getAxleByIds2SingleOperationCompleted Is Nothing) Then
            Me.getAxleByIds2SingleOperationCompleted = AddressOf Me.OngetAxleByIds2SingleOperationCompleted
        End If
        Me.InvokeAsync("getAxleByIds2Single", New Object() {in0}, Me.getAxleByIds2SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleByIds2SingleOperationCompleted(ByVal arg As Object)
        ' The outcome reaches callers only if a handler is attached when the call completes.
        If (Not (Me.getAxleByIds2SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxleByIds2SingleCompleted(Me, New getAxleByIds2SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Motor manufacturer lookup; same binding style as the axle operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorManufacturers2(ByVal in0 As MotorManufacturers2Request) As <System.Xml.Serialization.SoapElementAttribute("getMotorManufacturers2Return")> MotorManufacturers2Response
        ' The single request object is the only SOAP parameter; results(0) is cast to the typed
        ' response.
        Dim results() As Object = Me.Invoke("getMotorManufacturers2", New Object() {in0})
        Return CType(results(0),MotorManufacturers2Response)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub getMotorManufacturers2Async(ByVal in0 As MotorManufacturers2Request)
        Me.getMotorManufacturers2Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getMotorManufacturers2Async(ByVal in0 As MotorManufacturers2Request, ByVal userState As Object)
        ' One delegate per operation per instance, shared by all calls.
        If (Me.getMotorManufacturers2OperationCompleted Is Nothing) Then
            Me.getMotorManufacturers2OperationCompleted = AddressOf Me.OngetMotorManufacturers2OperationCompleted
        End If
        Me.InvokeAsync("getMotorManufacturers2", New Object() {in0}, Me.getMotorManufacturers2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetMotorManufacturers2OperationCompleted(ByVal arg As Object)
        ' The reply is dropped when no handler is attached.
        If (Not (Me.getMotorManufacturers2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMotorManufacturers2Completed(Me, New getMotorManufacturers2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up motor ids by the criteria carried in the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorIdsByManuIdCriteria(ByVal in0 As MotorIdsByManuIdCriteriaRequest) As <System.Xml.Serialization.SoapElementAttribute("getMotorIdsByManuIdCriteriaReturn")> MotorIdsByManuIdCriteriaResponse
        ' Blocking call; failures surface as exceptions from Invoke.
        Dim results() As Object = Me.Invoke("getMotorIdsByManuIdCriteria", New Object() {in0})
        Return CType(results(0),MotorIdsByManuIdCriteriaResponse)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub getMotorIdsByManuIdCriteriaAsync(ByVal in0 As MotorIdsByManuIdCriteriaRequest)
        Me.getMotorIdsByManuIdCriteriaAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getMotorIdsByManuIdCriteriaAsync(ByVal in0 As MotorIdsByManuIdCriteriaRequest, ByVal userState As Object)
        ' Binds the completion delegate on first use.
        If (Me.getMotorIdsByManuIdCriteriaOperationCompleted Is Nothing) Then
            Me.getMotorIdsByManuIdCriteriaOperationCompleted = AddressOf Me.OngetMotorIdsByManuIdCriteriaOperationCompleted
        End If
        Me.InvokeAsync("getMotorIdsByManuIdCriteria", New Object() {in0}, Me.getMotorIdsByManuIdCriteriaOperationCompleted, userState)
    End Sub
    
    Private Sub OngetMotorIdsByManuIdCriteriaOperationCompleted(ByVal arg As Object)
        ' Raises getMotorIdsByManuIdCriteriaCompleted only when subscribers exist.
        If (Not (Me.getMotorIdsByManuIdCriteriaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMotorIdsByManuIdCriteriaCompleted(Me, New getMotorIdsByManuIdCriteriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Second criteria variant with its own request and response types.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorIdsByManuIdCriteria2(ByVal in0 As MotorIdsByManuIdCriteria2Request) As <System.Xml.Serialization.SoapElementAttribute("getMotorIdsByManuIdCriteria2Return")> MotorIdsByManuIdCriteria2Response
        ' Casts to MotorIdsByManuIdCriteria2Response; a mismatched reply type throws
        ' InvalidCastException.
        Dim results() As Object = Me.Invoke("getMotorIdsByManuIdCriteria2", New Object() {in0})
        Return CType(results(0),MotorIdsByManuIdCriteria2Response)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub getMotorIdsByManuIdCriteria2Async(ByVal in0 As MotorIdsByManuIdCriteria2Request)
        Me.getMotorIdsByManuIdCriteria2Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getMotorIdsByManuIdCriteria2Async(ByVal in0 As MotorIdsByManuIdCriteria2Request, ByVal userState As Object)
        ' Delegate is distinct from the first criteria operation's delegate.
        If (Me.getMotorIdsByManuIdCriteria2OperationCompleted Is Nothing) Then
            Me.getMotorIdsByManuIdCriteria2OperationCompleted = AddressOf Me.OngetMotorIdsByManuIdCriteria2OperationCompleted
        End If
        Me.InvokeAsync("getMotorIdsByManuIdCriteria2", New Object() {in0}, Me.getMotorIdsByManuIdCriteria2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetMotorIdsByManuIdCriteria2OperationCompleted(ByVal arg As Object)
        ' Handlers must check Error and Cancelled before using any result.
        If (Not (Me.getMotorIdsByManuIdCriteria2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getMotorIdsByManuIdCriteria2Completed(Me, New getMotorIdsByManuIdCriteria2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Motor lookup filtered by car type, manufacturer id and term, all carried in the request
    ''' object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMotorsByCarTypeManuIdTerm(ByVal in0 As MotorsByCarTypeManuIdTermRequest) As <System.Xml.Serialization.SoapElementAttribute("getMotorsByCarTypeManuIdTermReturn")> MotorsByCarTypeManuIdTermResponse
        ' Blocks until the reply is parsed.
        Dim results() As Object = Me.Invoke("getMotorsByCarTypeManuIdTerm", New Object() {in0})
        Return CType(results(0),MotorsByCarTypeManuIdTermResponse)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState, so any completion event reports UserState as Nothing.
    ''' </summary>
    Public Overloads Sub getMotorsByCarTypeManuIdTermAsync(ByVal in0 As MotorsByCarTypeManuIdTermRequest)
        Me.getMotorsByCarTypeManuIdTermAsync(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same bind-once-then-queue sequence as the other Async methods.
    ''' </summary>
    Public Overloads Sub getMotorsByCarTypeManuIdTermAsync(ByVal in0 As MotorsByCarTypeManuIdTermRequest, ByVal userState As Object)
        If (Me.getMotorsByCarTypeManuIdTermOperationCompleted Is Nothing) Then
            Me.getMotorsByCarTypeManuIdTermOperationCompleted = AddressOf Me.OngetMotorsByCarTypeManuIdTermOperationCompleted
        End If
        ' Returns at once; the outcome is delivered only through the delegate stored in
        ' getMotorsByCarTypeManuIdTermOperationCompleted.
        Me.InvokeAsync("getMotorsByCarTypeManuIdTerm", New Object() {in0}, Me.getMotorsByCarTypeManuIdTermOperationCompleted, userState)
    End Sub
    
End Class
