' Wraps remote SOAP operations as methods on a client proxy, offering each operation three ways: a
' blocking call, an Async overload without user state, and an Async overload with user state. The
' blocking form passes the operation name and a one-element argument array to Invoke, then casts
' the first returned object to the response type. The Async forms create a completion callback on
' first use and start InvokeAsync with it. That callback turns the framework's
' InvokeCompletedEventArgs into an operation-specific argument object and raises the matching
' Completed event. Each operation has its own cached callback and event, so different operations
' never share completion state.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization



Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the call without blocking, and the response comes back only through the
    ''' getDirectArticlesByIds2Completed event. A handler must be attached before the call, because
    ''' the completion handler drops the result when none is subscribed. userState is also the key
    ''' that CancelAsync takes to cancel this particular call.
    ''' </summary>
    Public Overloads Sub getDirectArticlesByIds2Async(ByVal in0 As DirectArticlesByIdsRequest, ByVal userState As Object)
        ' The delegate is created on the first call only and reused for every later call of this
        ' operation, so repeated calls do not build a new delegate.
        If (Me.getDirectArticlesByIds2OperationCompleted Is Nothing) Then
            Me.getDirectArticlesByIds2OperationCompleted = AddressOf Me.OngetDirectArticlesByIds2OperationCompleted
        End If
        ' This string must match the operation name the server exposes. The request goes in a
        ' one-element array because the operation takes the single parameter in0.
        Me.InvokeAsync("getDirectArticlesByIds2", New Object() {in0}, Me.getDirectArticlesByIds2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Under the event-based async pattern, this notification is posted to the synchronization
    ''' context captured when the call began, such as a UI thread.
    ''' </summary>
    Private Sub OngetDirectArticlesByIds2OperationCompleted(ByVal arg As Object)
        ' getDirectArticlesByIds2CompletedEvent is the hidden field Visual Basic generates for the
        ' event. Testing it avoids building event arguments when nobody is listening.
        If (Not (Me.getDirectArticlesByIds2CompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs as the callback state, and this cast
            ' recovers its Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed on unchanged. A server fault therefore reaches
            ' handlers through Error, not as an exception from the Async call itself.
            RaiseEvent getDirectArticlesByIds2Completed(Me, New getDirectArticlesByIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The call uses RPC-style SOAP, and both the request and response elements are qualified by
    ''' the given namespace. The SoapElementAttribute on the return value names the response element
    ''' the result is read from.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Overloads Function getDirectArticlesByIds2StringList(ByVal in0 As DirectArticlesByIdsStringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getDirectArticlesByIds2StringListReturn")> ArticlesByIds2Response
        ' Invoke blocks until the response arrives. A SOAP fault surfaces here as a SoapException,
        ' and an HTTP failure surfaces as a WebException.
        Dim results() As Object = Me.Invoke("getDirectArticlesByIds2StringList", New Object() {in0})
        ' In RPC style the return value is the first entry of results, and any out parameters
        ' follow it. CType throws InvalidCastException if the deserialised object has another
        ' type, and gives Nothing when the response carries no value.
        Return CType(results(0),ArticlesByIds2Response)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as user state means this call cannot be told apart from other pending calls
    ''' in a handler, and CancelAsync cannot single it out.
    ''' </summary>
    Public Overloads Sub getDirectArticlesByIds2StringListAsync(ByVal in0 As DirectArticlesByIdsStringListRequest)
        Me.getDirectArticlesByIds2StringListAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getDirectArticlesByIds2StringListAsync(ByVal in0 As DirectArticlesByIdsStringListRequest, ByVal userState As Object)
        ' The cached delegate decides which private handler runs on completion, and so which
        ' Completed event fires. Pointing it at another handler would raise the wrong operation's
        ' event.
        If (Me.getDirectArticlesByIds2StringListOperationCompleted Is Nothing) Then
            Me.getDirectArticlesByIds2StringListOperationCompleted = AddressOf Me.OngetDirectArticlesByIds2StringListOperationCompleted
        End If
        Me.InvokeAsync("getDirectArticlesByIds2StringList", New Object() {in0}, Me.getDirectArticlesByIds2StringListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' All completion handlers share this shape and differ only in the event and argument class. A
    ''' change to how completions are reported must be repeated in each one.
    ''' </summary>
    Private Sub OngetDirectArticlesByIds2StringListOperationCompleted(ByVal arg As Object)
        If (Not (Me.getDirectArticlesByIds2StringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getDirectArticlesByIds2StringListCompleted(Me, New getDirectArticlesByIds2StringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Single variant takes its own request type but returns the same ArticlesByIds2Response as
    ''' the StringList variant, so callers can handle both results with the same code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Overloads Function getDirectArticlesByIds2Single(ByVal in0 As DirectArticlesByIdsSingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getDirectArticlesByIds2SingleReturn")> ArticlesByIds2Response
        ' The operation string, not the method name, decides which remote operation runs. The
        ' method can be renamed freely, but changing this string changes the call.
        Dim results() As Object = Me.Invoke("getDirectArticlesByIds2Single", New Object() {in0})
        Return CType(results(0),ArticlesByIds2Response)
    End Function
    
    ''' <summary>
    ''' Forwards to the two-argument overload, so both forms share one code path.
    ''' </summary>
    Public Overloads Sub getDirectArticlesByIds2SingleAsync(ByVal in0 As DirectArticlesByIdsSingleRequest)
        Me.getDirectArticlesByIds2SingleAsync(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' Two overlapping calls of this operation on one proxy instance finish through the same cached
    ''' callback. Only their userState values tell them apart.
    ''' </summary>
    Public Overloads Sub getDirectArticlesByIds2SingleAsync(ByVal in0 As DirectArticlesByIdsSingleRequest, ByVal userState As Object)
        If (Me.getDirectArticlesByIds2SingleOperationCompleted Is Nothing) Then
            Me.getDirectArticlesByIds2SingleOperationCompleted = AddressOf Me.OngetDirectArticlesByIds2SingleOperationCompleted
        End If
        Me.InvokeAsync("getDirectArticlesByIds2Single", New Object() {in0}, Me.getDirectArticlesByIds2SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetDirectArticlesByIds2SingleOperationCompleted(ByVal arg As Object)
        If (Not (Me.getDirectArticlesByIds2SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getDirectArticlesByIds2SingleCompleted(Me, New getDirectArticlesByIds2SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request and response types differ from those of the article lookups. The sequence is
    ''' otherwise the same: Invoke, take element zero, cast.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Overloads Function getRequiredAttributes(ByVal in0 As RequiredAttributesRequest) As <System.Xml.Serialization.SoapElementAttribute("getRequiredAttributesReturn")> RequiredAttributesResponse
        Dim results() As Object = Me.Invoke("getRequiredAttributes", New Object() {in0})
        Return CType(results(0),RequiredAttributesResponse)
    End Function
    
    Public Overloads Sub getRequiredAttributesAsync(ByVal in0 As RequiredAttributesRequest)
        Me.getRequiredAttributesAsync(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Completed event is raised once per finished call. If several calls are pending, handlers
    ''' must check UserState to match each result to its request.
    ''' </summary>
    Public Overloads Sub getRequiredAttributesAsync(ByVal in0 As RequiredAttributesRequest, ByVal userState As Object)
        If (Me.getRequiredAttributesOperationCompleted Is Nothing) Then
            Me.getRequiredAttributesOperationCompleted = AddressOf Me.OngetRequiredAttributesOperationCompleted
        End If
        Me.InvokeAsync("getRequiredAttributes", New Object() {in0}, Me.getRequiredAttributesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetRequiredAttributesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getRequiredAttributesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The argument object receives the whole Results array, not just element zero, so it
            ' is that class that extracts the typed response.
            RaiseEvent getRequiredAttributesCompleted(Me, New getRequiredAttributesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The criteria-attribute lookup has three request shapes (this one, StringList and Single),
    ''' and all three return CriteriaAttributesByCriteriaArticlesResponse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Overloads Function getCriteriaAttributesByCriteriaArticles(ByVal in0 As CriteriaAttributesByCriteriaArticlesRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaAttributesByCriteriaArticlesReturn")> CriteriaAttributesByCriteriaArticlesResponse
        ' Any exception thrown by Invoke propagates straight to the caller, because there is no
        ' handling here.
        Dim results() As Object = Me.Invoke("getCriteriaAttributesByCriteriaArticles", New Object() {in0})
        Return CType(results(0),CriteriaAttributesByCriteriaArticlesResponse)
    End Function
    
    Public Overloads Sub getCriteriaAttributesByCriteriaArticlesAsync(ByVal in0 As CriteriaAttributesByCriteriaArticlesRequest)
        Me.getCriteriaAttributesByCriteriaArticlesAsync(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' The first-use check is not synchronised. Two threads starting this operation at once may
    ''' each assign the delegate, but both assign the same handler, so the result is the same.
    ''' </summary>
    Public Overloads Sub getCriteriaAttributesByCriteriaArticlesAsync(ByVal in0 As CriteriaAttributesByCriteriaArticlesRequest, ByVal userState As Object)
        If (Me.getCriteriaAttributesByCriteriaArticlesOperationCompleted Is Nothing) Then
            Me.getCriteriaAttributesByCriteriaArticlesOperationCompleted = AddressOf Me.OngetCriteriaAttributesByCriteriaArticlesOperationCompleted
        End If
        Me.InvokeAsync("getCriteriaAttributesByCriteriaArticles", New Object() {in0}, Me.getCriteriaAttributesByCriteriaArticlesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetCriteriaAttributesByCriteriaArticlesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCriteriaAttributesByCriteriaArticlesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getCriteriaAttributesByCriteriaArticlesCompleted(Me, New getCriteriaAttributesByCriteriaArticlesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Overloads Function getCriteriaAttributesByCriteriaArticlesStringList(ByVal in0 As CriteriaAttributesByCriteriaArticlesStringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaAttributesByCriteriaArticlesStringListReturn")> CriteriaAttributesByCriteriaArticlesResponse
        ' Only the operation string and the request type set this variant apart from the plain
        ' criteria lookup. The response is deserialised into the same class.
        Dim results() As Object = Me.Invoke("getCriteriaAttributesByCriteriaArticlesStringList", New Object() {in0})
        Return CType(results(0),CriteriaAttributesByCriteriaArticlesResponse)
    End Function
    
    ''' <summary>
    ''' Behaves like the two-argument overload with a user state of Nothing.
    ''' </summary>
    Public Overloads Sub getCriteriaAttributesByCriteriaArticlesStringListAsync(ByVal in0 As CriteriaAttributesByCriteriaArticlesStringListRequest)
        Me.getCriteriaAttributesByCriteriaArticlesStringListAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getCriteriaAttributesByCriteriaArticlesStringListAsync(ByVal in0 As CriteriaAttributesByCriteriaArticlesStringListRequest, ByVal userState As Object)
        If (Me.getCriteriaAttributesByCriteriaArticlesStringListOperationCompleted Is Nothing) Then
            Me.getCriteriaAttributesByCriteriaArticlesStringListOperationCompleted = AddressOf Me.OngetCriteriaAttributesByCriteriaArticlesStringListOperationCompleted
        End If
        Me.InvokeAsync("getCriteriaAttributesByCriteriaArticlesStringList", New Object() {in0}, Me.getCriteriaAttributesByCriteriaArticlesStringListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' With no handler attached, the finished result is discarded. For asynchronous calls the event
    ''' is the only way the result comes back.
    ''' </summary>
    Private Sub OngetCriteriaAttributesByCriteriaArticlesStringListOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCriteriaAttributesByCriteriaArticlesStringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getCriteriaAttributesByCriteriaArticlesStringListCompleted(Me, New getCriteriaAttributesByCriteriaArticlesStringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Overloads Function getCriteriaAttributesByCriteriaArticlesSingle(ByVal in0 As CriteriaAttributesByCriteriaArticlesSingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaAttributesByCriteriaArticlesSingleReturn")> CriteriaAttributesByCriteriaArticlesResponse
        ' The returned array comes from the proxy's deserialiser, and only its first element is
        ' read.
        Dim results() As Object = Me.Invoke("getCriteriaAttributesByCriteriaArticlesSingle", New Object() {in0})
        Return CType(results(0),CriteriaAttributesByCriteriaArticlesResponse)
    End Function
    
    Public Overloads Sub getCriteriaAttributesByCriteriaArticlesSingleAsync(ByVal in0 As CriteriaAttributesByCriteriaArticlesSingleRequest)
        Me.getCriteriaAttributesByCriteriaArticlesSingleAsync(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' The request object is only placed in the argument array here. It is serialised later by the
    ''' framework, so changing it after this call returns may affect what is sent.
    ''' </summary>
    Public Overloads Sub getCriteriaAttributesByCriteriaArticlesSingleAsync(ByVal in0 As CriteriaAttributesByCriteriaArticlesSingleRequest, ByVal userState As Object)
        If (Me.getCriteriaAttributesByCriteriaArticlesSingleOperationCompleted Is Nothing) Then
            Me.getCriteriaAttributesByCriteriaArticlesSingleOperationCompleted = AddressOf Me.OngetCriteriaAttributesByCriteriaArticlesSingleOperationCompleted
        End If
        Me.InvokeAsync("getCriteriaAttributesByCriteriaArticlesSingle", New Object() {in0}, Me.getCriteriaAttributesByCriteriaArticlesSingleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises getCriteriaAttributesByCriteriaArticlesSingleCompleted with the result, error, cancel
    ''' flag and user state of the call that finished.
    ''' </summary>
    Private Sub OngetCriteriaAttributesByCriteriaArticlesSingleOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCriteriaAttributesByCriteriaArticlesSingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getCriteriaAttributesByCriteriaArticlesSingleCompleted(Me, New getCriteriaAttributesByCriteriaArticlesSingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The filter operation has the same three-variant layout as the lookups above: plain,
    ''' StringList and Single.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Overloads Function getCriteriaFilterArticlesByValues(ByVal in0 As CriteriaFilterArticlesByValuesRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesReturn")> CriteriaFilterArticlesByValuesResponse
        ' Like the other blocking calls, this holds the caller's thread for the whole round trip,
        ' up to the proxy's Timeout.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValues", New Object() {in0})
        Return CType(results(0),CriteriaFilterArticlesByValuesResponse)
    End Function
    
    Public Overloads Sub getCriteriaFilterArticlesByValuesAsync(ByVal in0 As CriteriaFilterArticlesByValuesRequest)
        Me.getCriteriaFilterArticlesByValuesAsync(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' Subscribe to getCriteriaFilterArticlesByValuesCompleted before calling this, or the response
    ''' is lost.
    ''' </summary>
    Public Overloads Sub getCriteriaFilterArticlesByValuesAsync(ByVal in0 As CriteriaFilterArticlesByValuesRequest, ByVal userState As Object)
        If (Me.getCriteriaFilterArticlesByValuesOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesOperationCompleted
        End If
        Me.InvokeAsync("getCriteriaFilterArticlesByValues", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler runs after the server has replied, failed or been cancelled. All three outcomes
    ''' reach subscribers through the same event.
    ''' </summary>
    Private Sub OngetCriteriaFilterArticlesByValuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCriteriaFilterArticlesByValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getCriteriaFilterArticlesByValuesCompleted(Me, New getCriteriaFilterArticlesByValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Overloads Function getCriteriaFilterArticlesByValuesStringList(ByVal in0 As CriteriaFilterArticlesByValuesStringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteriaFilterArticlesByValuesStringListReturn")> CriteriaFilterArticlesByValuesResponse
        ' The StringList filter variant shares the plain filter's response type, so the cast
        ' target is the same.
        Dim results() As Object = Me.Invoke("getCriteriaFilterArticlesByValuesStringList", New Object() {in0})
        Return CType(results(0),CriteriaFilterArticlesByValuesResponse)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes no user state.
    ''' </summary>
    Public Overloads Sub getCriteriaFilterArticlesByValuesStringListAsync(ByVal in0 As CriteriaFilterArticlesByValuesStringListRequest)
        Me.getCriteriaFilterArticlesByValuesStringListAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getCriteriaFilterArticlesByValuesStringListAsync(ByVal in0 As CriteriaFilterArticlesByValuesStringListRequest, ByVal userState As Object)
        If (Me.getCriteriaFilterArticlesByValuesStringListOperationCompleted Is Nothing) Then
            Me.getCriteriaFilterArticlesByValuesStringListOperationCompleted = AddressOf Me.OngetCriteriaFilterArticlesByValuesStringListOperationCompleted
        End If
        ' The delegate cached just above is what the framework calls when this request finishes,
        ' and it routes the outcome to this operation's Completed event.
        Me.InvokeAsync("getCriteriaFilterArticlesByValuesStringList", New Object() {in0}, Me.getCriteriaFilterArticlesByValuesStringListOperationCompleted, userState)
    End Sub
    
End Class
