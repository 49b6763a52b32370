' Client-side SOAP proxy calls for the remote TecdocToCat RPC service, built on
' SoapHttpClientProtocol, which does the serialization and HTTP transport. Each remote operation
' comes as a group: a blocking function, two async overloads, and a private completion handler.
' The blocking function sends the request through Invoke and casts the first result. The async
' overload that takes userState creates its completion delegate on first use, then starts
' InvokeAsync. When the call finishes, the handler wraps the outcome in an operation-specific
' event-args object and raises the matching Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleIds2(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ArticleIds2Request) As <System.Xml.Serialization.SoapElementAttribute("getArticleIds2Return")> ArticleIds2Response
        ' Invoke finds the attributed method on this class by the name string, so the string must
        ' match the method name exactly. It serializes in0 as the "in0" part in the RPC request
        ' namespace and blocks until the response is parsed. A SOAP fault from the server surfaces
        ' as an exception here rather than as a return value.
        Dim results() As Object = Me.Invoke("getArticleIds2", New Object() {in0})
        ' Invoke returns the deserialized return value at index 0, with any out parameters after
        ' it. CType only casts; if the response type does not match, it throws instead of
        ' converting, and a Nothing result stays Nothing.
        Return CType(results(0),ArticleIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleIds2Async(ByVal in0 As ArticleIds2Request)
        ' Forwards with Nothing as the user state, so completion handlers of this call cannot tell
        ' it apart from other calls started the same way.
        Me.getArticleIds2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleIds2Async(ByVal in0 As ArticleIds2Request, ByVal userState As Object)
        ' The completion delegate is built once and stored in the field, so later async calls
        ' reuse it instead of allocating a new one each time.
        If (Me.getArticleIds2OperationCompleted Is Nothing) Then
            Me.getArticleIds2OperationCompleted = AddressOf Me.OngetArticleIds2OperationCompleted
        End If
        ' InvokeAsync returns at once, and the outcome arrives later through the stored delegate.
        ' userState travels unchanged to the Completed event so that overlapping calls can be
        ' matched to their results.
        Me.InvokeAsync("getArticleIds2", New Object() {in0}, Me.getArticleIds2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The argument arrives as Object but is always the InvokeCompletedEventArgs that the base
    ''' class builds for InvokeAsync callbacks.
    ''' </summary>
    Private Sub OngetArticleIds2OperationCompleted(ByVal arg As Object)
        ' This tests the event's hidden backing field, so when nothing is subscribed the cast and
        ' the wrapper allocation are skipped entirely.
        If (Not (Me.getArticleIds2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. When Error is
            ' set or Cancelled is true, subscribers should check those flags before reading the
            ' result.
            RaiseEvent getArticleIds2Completed(Me, New getArticleIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleIds2StringList(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ArticleIds2StringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleIds2StringListReturn")> ArticleIds2Response
        ' Same blocking pattern as getArticleIds2, but it takes the string-list request type. It
        ' still returns ArticleIds2Response, so callers can share one result-handling path between
        ' the two operations.
        Dim results() As Object = Me.Invoke("getArticleIds2StringList", New Object() {in0})
        Return CType(results(0),ArticleIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleIds2StringListAsync(ByVal in0 As ArticleIds2StringListRequest)
        ' Single-argument overload; it passes Nothing as the state to the overload below.
        Me.getArticleIds2StringListAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleIds2StringListAsync(ByVal in0 As ArticleIds2StringListRequest, ByVal userState As Object)
        ' Each operation keeps its own delegate field, so completions of different operations
        ' never reach the wrong handler.
        If (Me.getArticleIds2StringListOperationCompleted Is Nothing) Then
            Me.getArticleIds2StringListOperationCompleted = AddressOf Me.OngetArticleIds2StringListOperationCompleted
        End If
        ' The operation name passed here must match the blocking method's name, as with the
        ' synchronous Invoke call above.
        Me.InvokeAsync("getArticleIds2StringList", New Object() {in0}, Me.getArticleIds2StringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleIds2StringListOperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleIds2StringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the string-list event, whose args type is separate from getArticleIds2's even
            ' though the response type is the same.
            RaiseEvent getArticleIds2StringListCompleted(Me, New getArticleIds2StringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleIds2Single(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ArticleIds2SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleIds2SingleReturn")> ArticleIds2Response
        ' Single-request variant of getArticleIds2; it also returns ArticleIds2Response, so all
        ' three variants deserialize into one response shape.
        Dim results() As Object = Me.Invoke("getArticleIds2Single", New Object() {in0})
        Return CType(results(0),ArticleIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleIds2SingleAsync(ByVal in0 As ArticleIds2SingleRequest)
        ' Forwards with a Nothing user state to the two-argument overload.
        Me.getArticleIds2SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleIds2SingleAsync(ByVal in0 As ArticleIds2SingleRequest, ByVal userState As Object)
        If (Me.getArticleIds2SingleOperationCompleted Is Nothing) Then
            ' The delegate is set up lazily, so the first async call of this operation pays the
            ' one-time allocation.
            Me.getArticleIds2SingleOperationCompleted = AddressOf Me.OngetArticleIds2SingleOperationCompleted
        End If
        Me.InvokeAsync("getArticleIds2Single", New Object() {in0}, Me.getArticleIds2SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleIds2SingleOperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleIds2SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion for the single-request variant is reported only through its own event,
            ' never through getArticleIds2Completed.
            RaiseEvent getArticleIds2SingleCompleted(Me, New getArticleIds2SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleIds3(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ArticleIds3Request) As <System.Xml.Serialization.SoapElementAttribute("getArticleIds3Return")> ArticleIds3Response
        ' Version-3 counterpart of getArticleIds2; its result is cast to ArticleIds3Response, so
        ' swapping the response types between versions would fail at this cast.
        Dim results() As Object = Me.Invoke("getArticleIds3", New Object() {in0})
        Return CType(results(0),ArticleIds3Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleIds3Async(ByVal in0 As ArticleIds3Request)
        ' Nothing state, as in the other single-argument async overloads.
        Me.getArticleIds3Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleIds3Async(ByVal in0 As ArticleIds3Request, ByVal userState As Object)
        If (Me.getArticleIds3OperationCompleted Is Nothing) Then
            Me.getArticleIds3OperationCompleted = AddressOf Me.OngetArticleIds3OperationCompleted
        End If
        ' The call is started under the "getArticleIds3" name, and its completion arrives through
        ' the getArticleIds3 delegate stored just above.
        Me.InvokeAsync("getArticleIds3", New Object() {in0}, Me.getArticleIds3OperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleIds3OperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleIds3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw InvokeCompletedEventArgs fields to getArticleIds3CompletedEventArgs
            ' without inspecting them.
            RaiseEvent getArticleIds3Completed(Me, New getArticleIds3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleIds3StringList(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ArticleIds3StringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleIds3StringListReturn")> ArticleIds3Response
        ' String-list request for version 3, returning the same ArticleIds3Response as
        ' getArticleIds3.
        Dim results() As Object = Me.Invoke("getArticleIds3StringList", New Object() {in0})
        Return CType(results(0),ArticleIds3Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleIds3StringListAsync(ByVal in0 As ArticleIds3StringListRequest)
        Me.getArticleIds3StringListAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleIds3StringListAsync(ByVal in0 As ArticleIds3StringListRequest, ByVal userState As Object)
        If (Me.getArticleIds3StringListOperationCompleted Is Nothing) Then
            Me.getArticleIds3StringListOperationCompleted = AddressOf Me.OngetArticleIds3StringListOperationCompleted
        End If
        ' The completion target is the string-list delegate, so getArticleIds3 subscribers are not
        ' notified of this call.
        Me.InvokeAsync("getArticleIds3StringList", New Object() {in0}, Me.getArticleIds3StringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleIds3StringListOperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleIds3StringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getArticleIds3StringListCompleted(Me, New getArticleIds3StringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleIds3Single(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ArticleIds3SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleIds3SingleReturn")> ArticleIds3Response
        ' Single-request version-3 variant; the cast target matches the other two version-3
        ' operations.
        Dim results() As Object = Me.Invoke("getArticleIds3Single", New Object() {in0})
        Return CType(results(0),ArticleIds3Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleIds3SingleAsync(ByVal in0 As ArticleIds3SingleRequest)
        Me.getArticleIds3SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleIds3SingleAsync(ByVal in0 As ArticleIds3SingleRequest, ByVal userState As Object)
        If (Me.getArticleIds3SingleOperationCompleted Is Nothing) Then
            Me.getArticleIds3SingleOperationCompleted = AddressOf Me.OngetArticleIds3SingleOperationCompleted
        End If
        ' Same async start pattern as getArticleIds3Async, under this operation's own name and
        ' delegate.
        Me.InvokeAsync("getArticleIds3Single", New Object() {in0}, Me.getArticleIds3SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleIds3SingleOperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleIds3SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached; otherwise the outcome, including any error,
            ' is silently dropped.
            RaiseEvent getArticleIds3SingleCompleted(Me, New getArticleIds3SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAssignedArticlesByIds2(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As AssignedArticlesByIdsRequest) As <System.Xml.Serialization.SoapElementAttribute("getAssignedArticlesByIds2Return")> ArticlesByIds2Response
        ' Takes an AssignedArticlesByIdsRequest and returns ArticlesByIds2Response, a type shared
        ' with getDirectArticlesByIds2 below.
        Dim results() As Object = Me.Invoke("getAssignedArticlesByIds2", New Object() {in0})
        Return CType(results(0),ArticlesByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAssignedArticlesByIds2Async(ByVal in0 As AssignedArticlesByIdsRequest)
        Me.getAssignedArticlesByIds2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAssignedArticlesByIds2Async(ByVal in0 As AssignedArticlesByIdsRequest, ByVal userState As Object)
        If (Me.getAssignedArticlesByIds2OperationCompleted Is Nothing) Then
            Me.getAssignedArticlesByIds2OperationCompleted = AddressOf Me.OngetAssignedArticlesByIds2OperationCompleted
        End If
        ' Starts the assigned-articles call. The completion arrives on the delegate set up just
        ' above, and userState is returned unchanged in the event.
        Me.InvokeAsync("getAssignedArticlesByIds2", New Object() {in0}, Me.getAssignedArticlesByIds2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetAssignedArticlesByIds2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getAssignedArticlesByIds2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises getAssignedArticlesByIds2Completed with the result and status copied from the
            ' base-class completion args.
            RaiseEvent getAssignedArticlesByIds2Completed(Me, New getAssignedArticlesByIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAssignedArticlesByIds2Single(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As AssignedArticlesByIdsSingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getAssignedArticlesByIds2SingleReturn")> ArticlesByIds2Response
        ' Single-request variant of the assigned-articles lookup, with the same response type and
        ' therefore the same downstream handling.
        Dim results() As Object = Me.Invoke("getAssignedArticlesByIds2Single", New Object() {in0})
        Return CType(results(0),ArticlesByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAssignedArticlesByIds2SingleAsync(ByVal in0 As AssignedArticlesByIdsSingleRequest)
        Me.getAssignedArticlesByIds2SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAssignedArticlesByIds2SingleAsync(ByVal in0 As AssignedArticlesByIdsSingleRequest, ByVal userState As Object)
        If (Me.getAssignedArticlesByIds2SingleOperationCompleted Is Nothing) Then
            Me.getAssignedArticlesByIds2SingleOperationCompleted = AddressOf Me.OngetAssignedArticlesByIds2SingleOperationCompleted
        End If
        ' This operation name differs from getAssignedArticlesByIds2 only by its suffix, so a typo
        ' here would call the other remote operation.
        Me.InvokeAsync("getAssignedArticlesByIds2Single", New Object() {in0}, Me.getAssignedArticlesByIds2SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAssignedArticlesByIds2SingleOperationCompleted(ByVal arg As Object)
        If (Not (Me.getAssignedArticlesByIds2SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The wrapper is built only after the subscriber check has passed.
            RaiseEvent getAssignedArticlesByIds2SingleCompleted(Me, New getAssignedArticlesByIds2SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticleDirectSearchAllNumbers2(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ArticleDirectSearchAllNumbers2Request) As <System.Xml.Serialization.SoapElementAttribute("getArticleDirectSearchAllNumbers2Return")> ArticleDirectSearchAllNumbersResponse
        ' Uses the version-2 request type but returns ArticleDirectSearchAllNumbersResponse, which
        ' has no version suffix. Callers must cast against that name.
        Dim results() As Object = Me.Invoke("getArticleDirectSearchAllNumbers2", New Object() {in0})
        Return CType(results(0),ArticleDirectSearchAllNumbersResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticleDirectSearchAllNumbers2Async(ByVal in0 As ArticleDirectSearchAllNumbers2Request)
        Me.getArticleDirectSearchAllNumbers2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticleDirectSearchAllNumbers2Async(ByVal in0 As ArticleDirectSearchAllNumbers2Request, ByVal userState As Object)
        If (Me.getArticleDirectSearchAllNumbers2OperationCompleted Is Nothing) Then
            Me.getArticleDirectSearchAllNumbers2OperationCompleted = AddressOf Me.OngetArticleDirectSearchAllNumbers2OperationCompleted
        End If
        ' Async start for the direct all-numbers search. The outcome is delivered only through the
        ' completion delegate and event, never as a return value.
        Me.InvokeAsync("getArticleDirectSearchAllNumbers2", New Object() {in0}, Me.getArticleDirectSearchAllNumbers2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticleDirectSearchAllNumbers2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleDirectSearchAllNumbers2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into this operation's own event-args
            ' type for subscribers.
            RaiseEvent getArticleDirectSearchAllNumbers2Completed(Me, New getArticleDirectSearchAllNumbers2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getDirectArticlesByIds2(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As DirectArticlesByIdsRequest) As <System.Xml.Serialization.SoapElementAttribute("getDirectArticlesByIds2Return")> ArticlesByIds2Response
        ' Direct-articles lookup by ids. It deserializes into the same ArticlesByIds2Response as
        ' the assigned-articles operations, only the request type differs.
        Dim results() As Object = Me.Invoke("getDirectArticlesByIds2", New Object() {in0})
        ' Index 0 holds the return value; a mismatched response type makes this cast throw.
        Return CType(results(0),ArticlesByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getDirectArticlesByIds2Async(ByVal in0 As DirectArticlesByIdsRequest)
        ' Passes Nothing as the state to the overload that takes userState.
        Me.getDirectArticlesByIds2Async(in0, Nothing)
    End Sub
    
End Class
