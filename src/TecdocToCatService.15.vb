' Calls a family of remote SOAP operations that filter articles by criteria values, giving each
' operation a blocking form and an event-based asynchronous form. The blocking functions pass the
' request object to the base class Invoke under the operation's name and cast the first returned
' element to that operation's response type. Each asynchronous pair funnels into the overload that
' takes a userState. That overload caches a completion delegate and hands it to InvokeAsync. The
' base class later calls the matching private handler, which repackages the
' InvokeCompletedEventArgs into an operation-specific event-args object and raises the public
' completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the StringList operation, reached only through the delegate passed
    ''' to InvokeAsync; arg is always the InvokeCompletedEventArgs built by the base class.
    ''' </summary>
    Private Sub OngetCriteriaFilterArticlesByValuesStringListOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing field, so the event-args object is built only when at
        ' least one handler is attached; with no handlers the result, including any error, is
        ' dropped silently.
        If (Not (Me.getCriteriaFilterArticlesByValuesStringListCompletedEvent) Is Nothing) Then
            ' The cast cannot fail here, because the base class always supplies
            ' InvokeCompletedEventArgs to this callback type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged; handlers
            ' should check Error and Cancelled before reading the result, since Results is not
            ' filled when the call failed.
            RaiseEvent getCriteriaFilterArticlesByValuesStringListCompleted(Me, New getCriteriaFilterArticlesByValuesStringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getCriteriaFilterArticlesByValuesSingle(ByVal in0 As CriteriaFilterArticlesByValuesSingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesSingleReturn")> CriteriaFilterArticlesByValuesResponse
        ' Invoke blocks until the response arrives. It finds this method's SOAP attributes by the
        ' name string, so the string must stay identical to the method name. A SOAP fault or
        ' transport failure surfaces as an exception instead of a return value.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValuesSingle", New Object() {in0})
        ' Element 0 of the array holds the return value, and any further elements would be out
        ' parameters. If the response carries a nil return, CType yields Nothing rather than
        ' throwing.
        Return CType(results(0),CriteriaFilterArticlesByValuesResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesSingleAsync(ByVal in0 As CriteriaFilterArticlesByValuesSingleRequest)
        ' Passing Nothing as userState starts a call that cannot be singled out later through
        ' CancelAsync.
        Me.getCriteriaFilterArticlesByValuesSingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesSingleAsync(ByVal in0 As CriteriaFilterArticlesByValuesSingleRequest, ByVal userState As Object)
        ' The delegate is created on first use and then reused, so every call of this operation on
        ' the same proxy instance shares one callback object.
        If (Me.getCriteriaFilterArticlesByValuesSingleOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesSingleOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesSingleOperationCompleted
        End If
        ' Returns at once. The request array must list the arguments in the same order as the
        ' blocking function, because both map onto the same SOAP message. userState is returned
        ' unchanged in the completed event, which lets a caller match results to concurrent calls.
        Me.InvokeAsync("getCriteriaFilterArticlesByValuesSingle", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesSingleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base-class callback for the Single operation to its public event.
    ''' </summary>
    Private Sub OngetCriteriaFilterArticlesByValuesSingleOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCriteriaFilterArticlesByValuesSingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Single variant gets its own event-args type even though it shares a response
            ' type with the plain operation.
            RaiseEvent getCriteriaFilterArticlesByValuesSingleCompleted(Me, New getCriteriaFilterArticlesByValuesSingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getCriteriaFilterArticlesByValuesNumeric(ByVal in0 As CriteriaFilterArticlesByValuesNumericRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesNumericReturn")> CriteriaFilterArticlesByValuesNumericResponse
        ' Same blocking pattern as above. The operation name is also the SOAP method element, so
        ' renaming this function requires renaming the string.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValuesNumeric", New Object() {in0})
        ' The Numeric response type is also returned by the NumericStringList and NumericSingle
        ' operations below.
        Return CType(results(0),CriteriaFilterArticlesByValuesNumericResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesNumericAsync(ByVal in0 As CriteriaFilterArticlesByValuesNumericRequest)
        ' Delegates to the two-argument overload so the callback wiring lives in one place.
        Me.getCriteriaFilterArticlesByValuesNumericAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesNumericAsync(ByVal in0 As CriteriaFilterArticlesByValuesNumericRequest, ByVal userState As Object)
        ' Lazy setup mirrors the other operations. Each operation keeps its own delegate field, so
        ' completions never cross between operations.
        If (Me.getCriteriaFilterArticlesByValuesNumericOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesNumericOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesNumericOperationCompleted
        End If
        ' The numeric request is serialized and sent on a background operation, and completion
        ' arrives through the handler below.
        Me.InvokeAsync("getCriteriaFilterArticlesByValuesNumeric", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesNumericOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCriteriaFilterArticlesByValuesNumericOperationCompleted(ByVal arg As Object)
        ' Without subscribers this handler does nothing, so calling the async method without
        ' attaching the event discards the response.
        If (Not (Me.getCriteriaFilterArticlesByValuesNumericCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event-args wrapper receives the raw Results array. Reading its typed result is
            ' expected to take element 0, as the blocking function does.
            RaiseEvent getCriteriaFilterArticlesByValuesNumericCompleted(Me, New getCriteriaFilterArticlesByValuesNumericCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getCriteriaFilterArticlesByValuesNumericStringList(ByVal in0 As CriteriaFilterArticlesByValuesNumericStringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesNumericStringListReturn")> CriteriaFilterArticlesByValuesNumericResponse
        ' The request type differs from the Numeric operation, but the reply is deserialized into
        ' the same CriteriaFilterArticlesByValuesNumericResponse class.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValuesNumericStringList", New Object() {in0})
        ' A server reply of any other type makes CType throw InvalidCastException here instead of
        ' returning a partial object.
        Return CType(results(0),CriteriaFilterArticlesByValuesNumericResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesNumericStringListAsync(ByVal in0 As CriteriaFilterArticlesByValuesNumericStringListRequest)
        ' A convenience overload with no state; results still arrive through the NumericStringList
        ' completed event.
        Me.getCriteriaFilterArticlesByValuesNumericStringListAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesNumericStringListAsync(ByVal in0 As CriteriaFilterArticlesByValuesNumericStringListRequest, ByVal userState As Object)
        ' The check ensures AddressOf runs once per proxy instance rather than once per call.
        If (Me.getCriteriaFilterArticlesByValuesNumericStringListOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesNumericStringListOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesNumericStringListOperationCompleted
        End If
        ' The operation name string here must equal both the blocking function's string and the
        ' SOAP method name.
        Me.InvokeAsync("getCriteriaFilterArticlesByValuesNumericStringList", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesNumericStringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCriteriaFilterArticlesByValuesNumericStringListOperationCompleted(ByVal arg As Object)
        ' Same subscriber guard as the other handlers. Attaching a handler after the call
        ' completes does not replay the result.
        If (Not (Me.getCriteriaFilterArticlesByValuesNumericStringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The cancellation flag comes from the base class, set when CancelAsync was called
            ' with this call's userState.
            RaiseEvent getCriteriaFilterArticlesByValuesNumericStringListCompleted(Me, New getCriteriaFilterArticlesByValuesNumericStringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getCriteriaFilterArticlesByValuesNumericSingle(ByVal in0 As CriteriaFilterArticlesByValuesNumericSingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesNumericSingleReturn")> CriteriaFilterArticlesByValuesNumericResponse
        ' Sends the numeric single-value request and waits for the reply, which is typed with the
        ' shared numeric response class.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValuesNumericSingle", New Object() {in0})
        ' Returns Nothing when the service returns a nil element, so callers should test the
        ' result before using it.
        Return CType(results(0),CriteriaFilterArticlesByValuesNumericResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesNumericSingleAsync(ByVal in0 As CriteriaFilterArticlesByValuesNumericSingleRequest)
        ' Forwards with a Nothing userState.
        Me.getCriteriaFilterArticlesByValuesNumericSingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesNumericSingleAsync(ByVal in0 As CriteriaFilterArticlesByValuesNumericSingleRequest, ByVal userState As Object)
        ' The cached delegate field is specific to NumericSingle, so clearing or replacing it
        ' affects only this operation.
        If (Me.getCriteriaFilterArticlesByValuesNumericSingleOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesNumericSingleOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesNumericSingleOperationCompleted
        End If
        ' The userState object flows through the base class untouched and reappears in the event
        ' args.
        Me.InvokeAsync("getCriteriaFilterArticlesByValuesNumericSingle", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesNumericSingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCriteriaFilterArticlesByValuesNumericSingleOperationCompleted(ByVal arg As Object)
        ' Skips building event args when nobody listens.
        If (Not (Me.getCriteriaFilterArticlesByValuesNumericSingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the NumericSingle-specific args type before raising the event.
            RaiseEvent getCriteriaFilterArticlesByValuesNumericSingleCompleted(Me, New getCriteriaFilterArticlesByValuesNumericSingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getCriteriaFilterArticlesByValuesInterval(ByVal in0 As CriteriaFilterArticlesByValuesIntervalRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesIntervalReturn")> CriteriaFilterArticlesByValuesIntervalResponse
        ' Interval operations use their own response type,
        ' CriteriaFilterArticlesByValuesIntervalResponse, which the StringList and Single interval
        ' variants below share.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValuesInterval", New Object() {in0})
        ' A single-element array is expected. An empty Results array would raise
        ' IndexOutOfRangeException before the cast.
        Return CType(results(0),CriteriaFilterArticlesByValuesIntervalResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesIntervalAsync(ByVal in0 As CriteriaFilterArticlesByValuesIntervalRequest)
        ' No-state overload for the interval call.
        Me.getCriteriaFilterArticlesByValuesIntervalAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesIntervalAsync(ByVal in0 As CriteriaFilterArticlesByValuesIntervalRequest, ByVal userState As Object)
        ' Creates the interval completion delegate once, and later calls reuse it.
        If (Me.getCriteriaFilterArticlesByValuesIntervalOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesIntervalOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesIntervalOperationCompleted
        End If
        ' The single argument in0 is wrapped in an Object array because InvokeAsync takes the
        ' parameter list untyped.
        Me.InvokeAsync("getCriteriaFilterArticlesByValuesInterval", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesIntervalOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCriteriaFilterArticlesByValuesIntervalOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the completed call leaves no trace.
        If (Not (Me.getCriteriaFilterArticlesByValuesIntervalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the interval event with the outcome taken straight from the base-class
            ' arguments.
            RaiseEvent getCriteriaFilterArticlesByValuesIntervalCompleted(Me, New getCriteriaFilterArticlesByValuesIntervalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getCriteriaFilterArticlesByValuesIntervalStringList(ByVal in0 As CriteriaFilterArticlesByValuesIntervalStringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesIntervalStringListReturn")> CriteriaFilterArticlesByValuesIntervalResponse
        ' The interval string-list request is sent synchronously and deserialized into the shared
        ' interval response class.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValuesIntervalStringList", New Object() {in0})
        ' The cast matches the interval response type, which both other interval operations also
        ' use.
        Return CType(results(0),CriteriaFilterArticlesByValuesIntervalResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesIntervalStringListAsync(ByVal in0 As CriteriaFilterArticlesByValuesIntervalStringListRequest)
        ' Starts the call with no userState.
        Me.getCriteriaFilterArticlesByValuesIntervalStringListAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesIntervalStringListAsync(ByVal in0 As CriteriaFilterArticlesByValuesIntervalStringListRequest, ByVal userState As Object)
        ' Same lazy-creation rule as the other async operations.
        If (Me.getCriteriaFilterArticlesByValuesIntervalStringListOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesIntervalStringListOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesIntervalStringListOperationCompleted
        End If
        ' Queues the interval string-list request, and completion is reported through the private
        ' handler below.
        Me.InvokeAsync("getCriteriaFilterArticlesByValuesIntervalStringList", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesIntervalStringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCriteriaFilterArticlesByValuesIntervalStringListOperationCompleted(ByVal arg As Object)
        ' Guards against building args with no subscribers.
        If (Not (Me.getCriteriaFilterArticlesByValuesIntervalStringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive this proxy as sender, so a single handler can serve several proxy
            ' instances.
            RaiseEvent getCriteriaFilterArticlesByValuesIntervalStringListCompleted(Me, New getCriteriaFilterArticlesByValuesIntervalStringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getCriteriaFilterArticlesByValuesIntervalSingle(ByVal in0 As CriteriaFilterArticlesByValuesIntervalSingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesIntervalSingleReturn")> CriteriaFilterArticlesByValuesIntervalResponse
        ' The last interval variant, for a single value, again returning the shared interval
        ' response.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValuesIntervalSingle", New Object() {in0})
        ' Casts element 0, and a nil reply gives Nothing.
        Return CType(results(0),CriteriaFilterArticlesByValuesIntervalResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesIntervalSingleAsync(ByVal in0 As CriteriaFilterArticlesByValuesIntervalSingleRequest)
        ' Passes Nothing so the call cannot be targeted by CancelAsync.
        Me.getCriteriaFilterArticlesByValuesIntervalSingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getCriteriaFilterArticlesByValuesIntervalSingleAsync(ByVal in0 As CriteriaFilterArticlesByValuesIntervalSingleRequest, ByVal userState As Object)
        ' Delegate caching matches every other async method in this class.
        If (Me.getCriteriaFilterArticlesByValuesIntervalSingleOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesIntervalSingleOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesIntervalSingleOperationCompleted
        End If
        ' A userState already in use by a pending call on this proxy is rejected by the base
        ' class, so concurrent calls need distinct state objects or Nothing.
        Me.InvokeAsync("getCriteriaFilterArticlesByValuesIntervalSingle", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesIntervalSingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCriteriaFilterArticlesByValuesIntervalSingleOperationCompleted(ByVal arg As Object)
        ' The event fires only if a handler is attached when the call completes.
        If (Not (Me.getCriteriaFilterArticlesByValuesIntervalSingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the IntervalSingle event with the error, cancellation flag and userState
            ' passed through as received.
            RaiseEvent getCriteriaFilterArticlesByValuesIntervalSingleCompleted(Me, New getCriteriaFilterArticlesByValuesIntervalSingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
