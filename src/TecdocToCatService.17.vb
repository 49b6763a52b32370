' Client calls to the remote catalogue's SOAP RPC operations, each offered in a blocking form and
' a callback form. The blocking form hands the operation name and its single request object to the
' base class Invoke. Invoke serializes them SOAP-encoded using the attributes on that method,
' posts them and returns the decoded reply, whose first slot is cast to the operation's response
' type. The callback form passes the same name and argument to InvokeAsync with a cached
' completion delegate. When the reply or an error arrives, the matching private handler repackages
' the base class's completion arguments into the operation's own event arguments and raises that
' operation's Completed event, so each operation's delegate field and event are shared by all of
' its asynchronous calls.
Option Strict Off
Option Explicit On


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getMarkById(ByVal in0 As MarkByIdRequest) As <System.Xml.Serialization.SoapElementAttribute("getMarkByIdReturn")> MarkByIdResponse
        ' The string must equal this method's own name, because Invoke finds the method by that
        ' name to read the attribute above. That attribute sends an empty SOAPAction, a request
        ' element named getMarkById in RequestNamespace, and the argument as an element named
        ' after the parameter, in0, so renaming the string or the parameter changes or breaks the
        ' request. A SOAP fault or HTTP failure surfaces here as an exception, not as a return
        ' value.
        Dim results() As Object = Me.Invoke("getMarkById", New Object() {in0})
        ' Invoke returns the return value first, followed by any out parameters (none here), so
        ' slot 0 is the getMarkByIdReturn element decoded as MarkByIdResponse; a nil return
        ' element comes back as Nothing.
        Return CType(results(0),MarkByIdResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getMarkByIdAsync(ByVal in0 As MarkByIdRequest)
        ' With Nothing as userState, a handler of getMarkByIdCompleted cannot tell this call apart
        ' from other calls by its UserState.
        Me.getMarkByIdAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getMarkByIdAsync(ByVal in0 As MarkByIdRequest, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in the field, so every later
        ' asynchronous call of this operation reuses the same delegate.
        If (Me.getMarkByIdOperationCompleted Is Nothing) Then
            Me.getMarkByIdOperationCompleted = AddressOf Me.OngetMarkByIdOperationCompleted
        End If
        ' The call is identified by the blocking method's name, so it goes out with that method's
        ' attributes and parameter name. This returns at once, and the outcome arrives only
        ' through getMarkByIdCompleted. userState comes back unchanged in the event arguments and
        ' is the key that CancelAsync takes to cancel this call.
        Me.InvokeAsync("getMarkById", New Object() {in0}, Me.getMarkByIdOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per asynchronous call when it ends, whether it succeeded, failed or was cancelled.
    ''' The base class posts it through the synchronization context captured when InvokeAsync was
    ''' called, so in a UI application handlers run on the thread that started the call.
    ''' </summary>
    Private Sub OngetMarkByIdOperationCompleted(ByVal arg As Object)
        ' getMarkByIdCompletedEvent is the event's backing delegate, which is Nothing while no
        ' handler is attached; in that case the reply, including any error, is dropped without
        ' notice.
        If (Not (Me.getMarkByIdCompletedEvent) Is Nothing) Then
            ' The base class delivers its InvokeCompletedEventArgs typed as Object; its Results
            ' array has the same shape as the one the blocking form gets from Invoke.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries the exception that the blocking form would have thrown, so handlers
            ' should check Error and Cancelled before they use the result.
            RaiseEvent getMarkByIdCompleted(Me, New getMarkByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getShortCuts2(ByVal in0 As ShortCuts2Request) As <System.Xml.Serialization.SoapElementAttribute("getShortCuts2Return")> ShortCuts2Response
        ' Same pattern as getMarkById: the name string, the parameter name in0 and the attribute
        ' above together fix the wire request, here a getShortCuts2 element carrying a
        ' ShortCuts2Request.
        Dim results() As Object = Me.Invoke("getShortCuts2", New Object() {in0})
        ' Slot 0 is the decoded getShortCuts2Return element.
        Return CType(results(0),ShortCuts2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getShortCuts2Async(ByVal in0 As ShortCuts2Request)
        ' Delegates to the overload below with no user state.
        Me.getShortCuts2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getShortCuts2Async(ByVal in0 As ShortCuts2Request, ByVal userState As Object)
        ' The field is set without a lock, so two first calls racing on different threads may each
        ' build a delegate; both point at the same handler, so either one works.
        If (Me.getShortCuts2OperationCompleted Is Nothing) Then
            Me.getShortCuts2OperationCompleted = AddressOf Me.OngetShortCuts2OperationCompleted
        End If
        ' Completion is reported only through getShortCuts2Completed.
        Me.InvokeAsync("getShortCuts2", New Object() {in0}, Me.getShortCuts2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetShortCuts2OperationCompleted(ByVal arg As Object)
        ' Without a handler the outcome is discarded.
        If (Not (Me.getShortCuts2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged.
            RaiseEvent getShortCuts2Completed(Me, New getShortCuts2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getLinkedShortCuts(ByVal in0 As LinkedShortCutsRequest) As <System.Xml.Serialization.SoapElementAttribute("getLinkedShortCutsReturn")> ShortCuts2Response
        ' This is a separate operation with its own request type, but its reply is read as
        ' ShortCuts2Response, the same type that getShortCuts2 returns, so code that consumes one
        ' reply can consume both; only the return element name, getLinkedShortCutsReturn, differs
        ' on the wire.
        Dim results() As Object = Me.Invoke("getLinkedShortCuts", New Object() {in0})
        ' Slot 0 holds a ShortCuts2Response, or Nothing for a nil return.
        Return CType(results(0),ShortCuts2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getLinkedShortCutsAsync(ByVal in0 As LinkedShortCutsRequest)
        ' Delegates with no user state, as in the other operations.
        Me.getLinkedShortCutsAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getLinkedShortCutsAsync(ByVal in0 As LinkedShortCutsRequest, ByVal userState As Object)
        ' The delegate is cached once per client instance.
        If (Me.getLinkedShortCutsOperationCompleted Is Nothing) Then
            Me.getLinkedShortCutsOperationCompleted = AddressOf Me.OngetLinkedShortCutsOperationCompleted
        End If
        ' The name must match the blocking method above so that its attributes apply.
        Me.InvokeAsync("getLinkedShortCuts", New Object() {in0}, Me.getLinkedShortCutsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetLinkedShortCutsOperationCompleted(ByVal arg As Object)
        ' No handler means the reply is dropped.
        If (Not (Me.getLinkedShortCutsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed unchanged, so its slot 0 is a ShortCuts2Response.
            RaiseEvent getLinkedShortCutsCompleted(Me, New getLinkedShortCutsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getChildNodesAllLinkingTarget2(ByVal in0 As ChildNodesAllLinkingTarget2Request) As <System.Xml.Serialization.SoapElementAttribute("getChildNodesAllLinkingTarget2Return")> ChildNodesAllLinkingTarget2Response
        ' Sends a getChildNodesAllLinkingTarget2 element in RequestNamespace carrying in0; faults
        ' are thrown here.
        Dim results() As Object = Me.Invoke("getChildNodesAllLinkingTarget2", New Object() {in0})
        ' Slot 0 is the decoded getChildNodesAllLinkingTarget2Return element.
        Return CType(results(0),ChildNodesAllLinkingTarget2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getChildNodesAllLinkingTarget2Async(ByVal in0 As ChildNodesAllLinkingTarget2Request)
        ' Delegates with no user state.
        Me.getChildNodesAllLinkingTarget2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getChildNodesAllLinkingTarget2Async(ByVal in0 As ChildNodesAllLinkingTarget2Request, ByVal userState As Object)
        ' The delegate is built once and then reused.
        If (Me.getChildNodesAllLinkingTarget2OperationCompleted Is Nothing) Then
            Me.getChildNodesAllLinkingTarget2OperationCompleted = AddressOf Me.OngetChildNodesAllLinkingTarget2OperationCompleted
        End If
        ' Returns at once; the result comes through getChildNodesAllLinkingTarget2Completed.
        Me.InvokeAsync("getChildNodesAllLinkingTarget2", New Object() {in0}, Me.getChildNodesAllLinkingTarget2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetChildNodesAllLinkingTarget2OperationCompleted(ByVal arg As Object)
        ' The outcome is discarded when no handler is attached.
        If (Not (Me.getChildNodesAllLinkingTarget2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied straight from the base class's arguments.
            RaiseEvent getChildNodesAllLinkingTarget2Completed(Me, New getChildNodesAllLinkingTarget2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getLinkedChildNodesAllLinkingTarget(ByVal in0 As LinkedChildNodesAllLinkingTargetRequest) As <System.Xml.Serialization.SoapElementAttribute("getLinkedChildNodesAllLinkingTargetReturn")> ChildNodesAllLinkingTarget2Response
        ' The reply is read as ChildNodesAllLinkingTarget2Response, the same type that
        ' getChildNodesAllLinkingTarget2 returns, although the request type and the return element
        ' name differ.
        Dim results() As Object = Me.Invoke("getLinkedChildNodesAllLinkingTarget", New Object() {in0})
        ' Slot 0 is that shared response type.
        Return CType(results(0),ChildNodesAllLinkingTarget2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getLinkedChildNodesAllLinkingTargetAsync(ByVal in0 As LinkedChildNodesAllLinkingTargetRequest)
        ' Delegates with no user state.
        Me.getLinkedChildNodesAllLinkingTargetAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getLinkedChildNodesAllLinkingTargetAsync(ByVal in0 As LinkedChildNodesAllLinkingTargetRequest, ByVal userState As Object)
        ' The delegate is cached on first use.
        If (Me.getLinkedChildNodesAllLinkingTargetOperationCompleted Is Nothing) Then
            Me.getLinkedChildNodesAllLinkingTargetOperationCompleted = AddressOf Me.OngetLinkedChildNodesAllLinkingTargetOperationCompleted
        End If
        ' The operation name selects this method's attributes for the asynchronous send.
        Me.InvokeAsync("getLinkedChildNodesAllLinkingTarget", New Object() {in0}, Me.getLinkedChildNodesAllLinkingTargetOperationCompleted, userState)
    End Sub
    
    Private Sub OngetLinkedChildNodesAllLinkingTargetOperationCompleted(ByVal arg As Object)
        ' No handler means no notification.
        If (Not (Me.getLinkedChildNodesAllLinkingTargetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Base class completion data is passed through unchanged.
            RaiseEvent getLinkedChildNodesAllLinkingTargetCompleted(Me, New getLinkedChildNodesAllLinkingTargetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getChildNodesAllLinkingTargetShortCut2(ByVal in0 As ChildNodesAllLinkingTargetShortCut2Request) As <System.Xml.Serialization.SoapElementAttribute("getChildNodesAllLinkingTargetShortCut2Return")> ChildNodesAllLinkingTargetShortCut2Response
        ' Same request and reply pattern, with the return element
        ' getChildNodesAllLinkingTargetShortCut2Return.
        Dim results() As Object = Me.Invoke("getChildNodesAllLinkingTargetShortCut2", New Object() {in0})
        ' Slot 0 is that decoded element.
        Return CType(results(0),ChildNodesAllLinkingTargetShortCut2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getChildNodesAllLinkingTargetShortCut2Async(ByVal in0 As ChildNodesAllLinkingTargetShortCut2Request)
        ' Delegates with no user state.
        Me.getChildNodesAllLinkingTargetShortCut2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getChildNodesAllLinkingTargetShortCut2Async(ByVal in0 As ChildNodesAllLinkingTargetShortCut2Request, ByVal userState As Object)
        ' The delegate is cached on first use.
        If (Me.getChildNodesAllLinkingTargetShortCut2OperationCompleted Is Nothing) Then
            Me.getChildNodesAllLinkingTargetShortCut2OperationCompleted = AddressOf Me.OngetChildNodesAllLinkingTargetShortCut2OperationCompleted
        End If
        ' Completion is reported only through the matching Completed event.
        Me.InvokeAsync("getChildNodesAllLinkingTargetShortCut2", New Object() {in0}, Me.getChildNodesAllLinkingTargetShortCut2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetChildNodesAllLinkingTargetShortCut2OperationCompleted(ByVal arg As Object)
        ' The outcome is discarded when no handler is attached.
        If (Not (Me.getChildNodesAllLinkingTargetShortCut2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getChildNodesAllLinkingTargetShortCut2Completed(Me, New getChildNodesAllLinkingTargetShortCut2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getLinkedChildNodesAllLinkingTargetShortCut(ByVal in0 As LinkedChildNodesAllLinkingTargetShortCutRequest) As <System.Xml.Serialization.SoapElementAttribute("getLinkedChildNodesAllLinkingTargetShortCutReturn")> ChildNodesAllLinkingTargetShortCut2Response
        ' The reply is read as ChildNodesAllLinkingTargetShortCut2Response, shared with
        ' getChildNodesAllLinkingTargetShortCut2, though this operation takes its own request
        ' type.
        Dim results() As Object = Me.Invoke("getLinkedChildNodesAllLinkingTargetShortCut", New Object() {in0})
        ' Slot 0 is that shared response type.
        Return CType(results(0),ChildNodesAllLinkingTargetShortCut2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getLinkedChildNodesAllLinkingTargetShortCutAsync(ByVal in0 As LinkedChildNodesAllLinkingTargetShortCutRequest)
        ' Delegates with no user state.
        Me.getLinkedChildNodesAllLinkingTargetShortCutAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getLinkedChildNodesAllLinkingTargetShortCutAsync(ByVal in0 As LinkedChildNodesAllLinkingTargetShortCutRequest, ByVal userState As Object)
        ' The delegate is cached on first use.
        If (Me.getLinkedChildNodesAllLinkingTargetShortCutOperationCompleted Is Nothing) Then
            Me.getLinkedChildNodesAllLinkingTargetShortCutOperationCompleted = AddressOf Me.OngetLinkedChildNodesAllLinkingTargetShortCutOperationCompleted
        End If
        ' Returns at once; the reply arrives through
        ' getLinkedChildNodesAllLinkingTargetShortCutCompleted.
        Me.InvokeAsync("getLinkedChildNodesAllLinkingTargetShortCut", New Object() {in0}, Me.getLinkedChildNodesAllLinkingTargetShortCutOperationCompleted, userState)
    End Sub
    
    Private Sub OngetLinkedChildNodesAllLinkingTargetShortCutOperationCompleted(ByVal arg As Object)
        ' No handler means the reply is dropped.
        If (Not (Me.getLinkedChildNodesAllLinkingTargetShortCutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getLinkedChildNodesAllLinkingTargetShortCutCompleted(Me, New getLinkedChildNodesAllLinkingTargetShortCutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getChildNodesPattern(ByVal in0 As ChildNodesPatternRequest) As <System.Xml.Serialization.SoapElementAttribute("getChildNodesPatternReturn")> ChildNodesPatternResponse
        ' Sends a getChildNodesPattern element carrying in0 and reads back
        ' getChildNodesPatternReturn.
        Dim results() As Object = Me.Invoke("getChildNodesPattern", New Object() {in0})
        ' Slot 0 is the decoded ChildNodesPatternResponse.
        Return CType(results(0),ChildNodesPatternResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getChildNodesPatternAsync(ByVal in0 As ChildNodesPatternRequest)
        ' Delegates with no user state.
        Me.getChildNodesPatternAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getChildNodesPatternAsync(ByVal in0 As ChildNodesPatternRequest, ByVal userState As Object)
        ' The delegate is cached on first use.
        If (Me.getChildNodesPatternOperationCompleted Is Nothing) Then
            Me.getChildNodesPatternOperationCompleted = AddressOf Me.OngetChildNodesPatternOperationCompleted
        End If
        ' Completion is reported only through getChildNodesPatternCompleted.
        Me.InvokeAsync("getChildNodesPattern", New Object() {in0}, Me.getChildNodesPatternOperationCompleted, userState)
    End Sub
    
    Private Sub OngetChildNodesPatternOperationCompleted(ByVal arg As Object)
        ' The outcome is discarded when no handler is attached.
        If (Not (Me.getChildNodesPatternCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getChildNodesPatternCompleted(Me, New getChildNodesPatternCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getGenericArticlesByManufacturer4(ByVal in0 As GenericArticlesByManufacturer4Request) As <System.Xml.Serialization.SoapElementAttribute("getGenericArticlesByManufacturer4Return")> GenericArticlesByManufacturer4Response
        ' Sends a getGenericArticlesByManufacturer4 element carrying in0 and reads back
        ' getGenericArticlesByManufacturer4Return; faults are thrown here.
        Dim results() As Object = Me.Invoke("getGenericArticlesByManufacturer4", New Object() {in0})
        ' Slot 0 is the decoded GenericArticlesByManufacturer4Response.
        Return CType(results(0),GenericArticlesByManufacturer4Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer4Async(ByVal in0 As GenericArticlesByManufacturer4Request)
        ' Delegates with no user state.
        Me.getGenericArticlesByManufacturer4Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer4Async(ByVal in0 As GenericArticlesByManufacturer4Request, ByVal userState As Object)
        ' The delegate is cached once, like those of the other operations.
        If (Me.getGenericArticlesByManufacturer4OperationCompleted Is Nothing) Then
            Me.getGenericArticlesByManufacturer4OperationCompleted = AddressOf Me.OngetGenericArticlesByManufacturer4OperationCompleted
        End If
        ' The name must match the blocking method so that its attributes and parameter name shape
        ' the request; userState must be distinct for calls still in flight if they are to be told
        ' apart or cancelled one by one.
        Me.InvokeAsync("getGenericArticlesByManufacturer4", New Object() {in0}, Me.getGenericArticlesByManufacturer4OperationCompleted, userState)
    End Sub
    
End Class
