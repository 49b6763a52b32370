' Calls remote operations of a catalogue SOAP web service, each in a blocking form and an
' event-based form, all through the HTTP SOAP client base class. A blocking method passes its
' single request object to Invoke under the operation's name and casts the first element of the
' returned array to the operation's response type. An asynchronous method creates one completion
' callback per operation on first use and keeps it in an instance field. It passes that callback
' and the caller's state to InvokeAsync, and the callback later unwraps the completion arguments
' and raises the matching completed event. Several operations share a response type: both version
' 4 forms return the version 4 response, and the version 5 and version 6 operations likewise share
' their version's response.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an asynchronous getGenericArticlesByManufacturer4 call finishes. InvokeAsync
    ''' passes it an InvokeCompletedEventArgs typed as Object, so the cast below holds for any call
    ''' started through InvokeAsync with this callback.
    ''' </summary>
    Private Sub OngetGenericArticlesByManufacturer4OperationCompleted(ByVal arg As Object)
        ' VB generates a hidden backing field for each event, and that field is Nothing while no
        ' handler is attached. In that case the result is dropped and no event arguments are
        ' built.
        If (Not (Me.getGenericArticlesByManufacturer4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. A failed or
            ' cancelled call reports through Error or Cancelled rather than by throwing, and
            ' UserState lets a handler match the event to the call that started it.
            RaiseEvent getGenericArticlesByManufacturer4Completed(Me, New getGenericArticlesByManufacturer4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getGenericArticlesByManufacturer4StringList(ByVal in0 As GenericArticlesByManufacturer4StringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getGenericArticlesByManufacturer4StringListReturn")> GenericArticlesByManufacturer4Response
        ' Invoke serialises in0 as the only RPC parameter, posts it to the client's Url and blocks
        ' until the reply is read. A SOAP fault or transport failure comes back here as an
        ' exception, not as a return value. The string must equal this method's own name, because
        ' Invoke uses it to find the method's SOAP attributes.
        Dim results() As Object = Me.Invoke("getGenericArticlesByManufacturer4StringList", New Object() {in0})
        ' With one return value and no ByRef parameters, results has length 1, so index 0 is the
        ' deserialised getGenericArticlesByManufacturer4StringListReturn element. CType throws
        ' InvalidCastException on any other type and gives Nothing if that element is Nothing.
        Return CType(results(0),GenericArticlesByManufacturer4Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer4StringListAsync(ByVal in0 As GenericArticlesByManufacturer4StringListRequest)
        ' Forwards with Nothing as the state, so the completed event reports Nothing as UserState.
        ' Calls started this way cannot be told apart by their handler.
        Me.getGenericArticlesByManufacturer4StringListAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer4StringListAsync(ByVal in0 As GenericArticlesByManufacturer4StringListRequest, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous call and cached in this field, so
        ' every later call reuses it instead of allocating a new one.
        If (Me.getGenericArticlesByManufacturer4StringListOperationCompleted Is Nothing) Then
            Me.getGenericArticlesByManufacturer4StringListOperationCompleted = AddressOf Me.OngetGenericArticlesByManufacturer4StringListOperationCompleted
        End If
        ' InvokeAsync returns at once. The callback is later posted through the synchronisation
        ' context current at this call, so a call started on a UI thread raises its event on that
        ' thread.
        Me.InvokeAsync("getGenericArticlesByManufacturer4StringList", New Object() {in0}, Me.getGenericArticlesByManufacturer4StringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetGenericArticlesByManufacturer4StringListOperationCompleted(ByVal arg As Object)
        ' As in the version 4 handler, nothing is raised when no handler is subscribed to this
        ' operation's event.
        If (Not (Me.getGenericArticlesByManufacturer4StringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments type must match the one in this event's signature, so a handler
            ' always receives getGenericArticlesByManufacturer4StringListCompletedEventArgs.
            RaiseEvent getGenericArticlesByManufacturer4StringListCompleted(Me, New getGenericArticlesByManufacturer4StringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getGenericArticlesByManufacturer4Single(ByVal in0 As GenericArticlesByManufacturer4SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getGenericArticlesByManufacturer4SingleReturn")> GenericArticlesByManufacturer4Response
        ' Same call shape as the StringList form; only the operation name and the request type
        ' differ.
        Dim results() As Object = Me.Invoke("getGenericArticlesByManufacturer4Single", New Object() {in0})
        ' Casts to the same version 4 response as the StringList form, so callers can handle the
        ' results of both operations with the same code.
        Return CType(results(0),GenericArticlesByManufacturer4Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer4SingleAsync(ByVal in0 As GenericArticlesByManufacturer4SingleRequest)
        ' A Nothing state here means that UserState in the completed event is Nothing.
        Me.getGenericArticlesByManufacturer4SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer4SingleAsync(ByVal in0 As GenericArticlesByManufacturer4SingleRequest, ByVal userState As Object)
        ' Lazily creates and caches this operation's own callback, which keeps its results apart
        ' from those of the other operations.
        If (Me.getGenericArticlesByManufacturer4SingleOperationCompleted Is Nothing) Then
            Me.getGenericArticlesByManufacturer4SingleOperationCompleted = AddressOf Me.OngetGenericArticlesByManufacturer4SingleOperationCompleted
        End If
        ' The name passed here selects the remote operation, and the cached callback decides which
        ' completed event fires.
        Me.InvokeAsync("getGenericArticlesByManufacturer4Single", New Object() {in0}, Me.getGenericArticlesByManufacturer4SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetGenericArticlesByManufacturer4SingleOperationCompleted(ByVal arg As Object)
        ' Skips building the event arguments when no handler is attached to this event.
        If (Not (Me.getGenericArticlesByManufacturer4SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation reach the handler through the event arguments, not as
            ' exceptions on the thread that started the call.
            RaiseEvent getGenericArticlesByManufacturer4SingleCompleted(Me, New getGenericArticlesByManufacturer4SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getGenericArticlesByManufacturer5(ByVal in0 As GenericArticlesByManufacturer5Request) As <System.Xml.Serialization.SoapElementAttribute("getGenericArticlesByManufacturer5Return")> GenericArticlesByManufacturer5Response
        ' Unlike the StringList and Single requests, the request type here has no suffix. The
        ' reply element is named getGenericArticlesByManufacturer5Return.
        Dim results() As Object = Me.Invoke("getGenericArticlesByManufacturer5", New Object() {in0})
        ' Index 0 is the return value. A reply of any other type fails the cast instead of
        ' returning a wrong object.
        Return CType(results(0),GenericArticlesByManufacturer5Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer5Async(ByVal in0 As GenericArticlesByManufacturer5Request)
        ' Delegates to the two-argument overload, so both overloads share one code path.
        Me.getGenericArticlesByManufacturer5Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer5Async(ByVal in0 As GenericArticlesByManufacturer5Request, ByVal userState As Object)
        ' Only the first call assigns the delegate; later calls find the field already set.
        If (Me.getGenericArticlesByManufacturer5OperationCompleted Is Nothing) Then
            Me.getGenericArticlesByManufacturer5OperationCompleted = AddressOf Me.OngetGenericArticlesByManufacturer5OperationCompleted
        End If
        ' Starts the call without blocking; the result arrives only through the completed event.
        Me.InvokeAsync("getGenericArticlesByManufacturer5", New Object() {in0}, Me.getGenericArticlesByManufacturer5OperationCompleted, userState)
    End Sub
    
    Private Sub OngetGenericArticlesByManufacturer5OperationCompleted(ByVal arg As Object)
        ' An unsubscribed event means the completed result is discarded.
        If (Not (Me.getGenericArticlesByManufacturer5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the version 5 event arguments type this event expects.
            RaiseEvent getGenericArticlesByManufacturer5Completed(Me, New getGenericArticlesByManufacturer5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getGenericArticlesByManufacturer5Single(ByVal in0 As GenericArticlesByManufacturer5SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getGenericArticlesByManufacturer5SingleReturn")> GenericArticlesByManufacturer5Response
        ' The Single request goes to its own remote operation name but shares the version 5
        ' response type with getGenericArticlesByManufacturer5.
        Dim results() As Object = Me.Invoke("getGenericArticlesByManufacturer5Single", New Object() {in0})
        ' Casts the single returned element; a Nothing element stays Nothing.
        Return CType(results(0),GenericArticlesByManufacturer5Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer5SingleAsync(ByVal in0 As GenericArticlesByManufacturer5SingleRequest)
        ' Starts the call with no caller state.
        Me.getGenericArticlesByManufacturer5SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer5SingleAsync(ByVal in0 As GenericArticlesByManufacturer5SingleRequest, ByVal userState As Object)
        ' Caches the callback on first use, as each asynchronous operation here does.
        If (Me.getGenericArticlesByManufacturer5SingleOperationCompleted Is Nothing) Then
            Me.getGenericArticlesByManufacturer5SingleOperationCompleted = AddressOf Me.OngetGenericArticlesByManufacturer5SingleOperationCompleted
        End If
        ' Only the name string and the request type separate this call from the other version 5
        ' call.
        Me.InvokeAsync("getGenericArticlesByManufacturer5Single", New Object() {in0}, Me.getGenericArticlesByManufacturer5SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetGenericArticlesByManufacturer5SingleOperationCompleted(ByVal arg As Object)
        ' No handler means no event and no event arguments.
        If (Not (Me.getGenericArticlesByManufacturer5SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes results, error, cancellation flag and state straight through.
            RaiseEvent getGenericArticlesByManufacturer5SingleCompleted(Me, New getGenericArticlesByManufacturer5SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getGenericArticlesByManufacturer6(ByVal in0 As GenericArticlesByManufacturer6Request) As <System.Xml.Serialization.SoapElementAttribute("getGenericArticlesByManufacturer6Return")> GenericArticlesByManufacturer6Response
        ' Version 6 request. Its reply element is named getGenericArticlesByManufacturer6Return
        ' and maps to the version 6 response shared by all three version 6 operations.
        Dim results() As Object = Me.Invoke("getGenericArticlesByManufacturer6", New Object() {in0})
        ' A single return value means results(0) is the whole reply.
        Return CType(results(0),GenericArticlesByManufacturer6Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer6Async(ByVal in0 As GenericArticlesByManufacturer6Request)
        ' Leaves UserState as Nothing in the completed event.
        Me.getGenericArticlesByManufacturer6Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer6Async(ByVal in0 As GenericArticlesByManufacturer6Request, ByVal userState As Object)
        ' Creates this operation's callback once and reuses it on later calls.
        If (Me.getGenericArticlesByManufacturer6OperationCompleted Is Nothing) Then
            Me.getGenericArticlesByManufacturer6OperationCompleted = AddressOf Me.OngetGenericArticlesByManufacturer6OperationCompleted
        End If
        ' Returns immediately; completion is reported on the captured synchronisation context.
        Me.InvokeAsync("getGenericArticlesByManufacturer6", New Object() {in0}, Me.getGenericArticlesByManufacturer6OperationCompleted, userState)
    End Sub
    
    Private Sub OngetGenericArticlesByManufacturer6OperationCompleted(ByVal arg As Object)
        ' Avoids raising the event when nothing listens.
        If (Not (Me.getGenericArticlesByManufacturer6CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the version 6 event arguments from the raw completion data.
            RaiseEvent getGenericArticlesByManufacturer6Completed(Me, New getGenericArticlesByManufacturer6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getGenericArticlesByManufacturer6StringList(ByVal in0 As GenericArticlesByManufacturer6StringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getGenericArticlesByManufacturer6StringListReturn")> GenericArticlesByManufacturer6Response
        ' Calls the StringList form of version 6 and casts its reply to the shared version 6
        ' response type.
        Dim results() As Object = Me.Invoke("getGenericArticlesByManufacturer6StringList", New Object() {in0})
        ' The cast throws if the reply is not a version 6 response.
        Return CType(results(0),GenericArticlesByManufacturer6Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer6StringListAsync(ByVal in0 As GenericArticlesByManufacturer6StringListRequest)
        ' Forwards with no state object.
        Me.getGenericArticlesByManufacturer6StringListAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer6StringListAsync(ByVal in0 As GenericArticlesByManufacturer6StringListRequest, ByVal userState As Object)
        ' Lazily assigns the callback that routes completion to the StringList completed event.
        If (Me.getGenericArticlesByManufacturer6StringListOperationCompleted Is Nothing) Then
            Me.getGenericArticlesByManufacturer6StringListOperationCompleted = AddressOf Me.OngetGenericArticlesByManufacturer6StringListOperationCompleted
        End If
        ' The remote operation name must match exactly, or Invoke finds no matching method.
        Me.InvokeAsync("getGenericArticlesByManufacturer6StringList", New Object() {in0}, Me.getGenericArticlesByManufacturer6StringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetGenericArticlesByManufacturer6StringListOperationCompleted(ByVal arg As Object)
        If (Not (Me.getGenericArticlesByManufacturer6StringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the StringList completed event with its own event arguments type.
            RaiseEvent getGenericArticlesByManufacturer6StringListCompleted(Me, New getGenericArticlesByManufacturer6StringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getGenericArticlesByManufacturer6Single(ByVal in0 As GenericArticlesByManufacturer6SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getGenericArticlesByManufacturer6SingleReturn")> GenericArticlesByManufacturer6Response
        ' Calls the Single form of version 6; its reply element is named
        ' getGenericArticlesByManufacturer6SingleReturn.
        Dim results() As Object = Me.Invoke("getGenericArticlesByManufacturer6Single", New Object() {in0})
        ' Shares the version 6 response type with the other two version 6 operations.
        Return CType(results(0),GenericArticlesByManufacturer6Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer6SingleAsync(ByVal in0 As GenericArticlesByManufacturer6SingleRequest)
        ' Supplies Nothing as the state.
        Me.getGenericArticlesByManufacturer6SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getGenericArticlesByManufacturer6SingleAsync(ByVal in0 As GenericArticlesByManufacturer6SingleRequest, ByVal userState As Object)
        ' Builds the callback on the first asynchronous call only.
        If (Me.getGenericArticlesByManufacturer6SingleOperationCompleted Is Nothing) Then
            Me.getGenericArticlesByManufacturer6SingleOperationCompleted = AddressOf Me.OngetGenericArticlesByManufacturer6SingleOperationCompleted
        End If
        ' Sends the Single request without blocking the caller.
        Me.InvokeAsync("getGenericArticlesByManufacturer6Single", New Object() {in0}, Me.getGenericArticlesByManufacturer6SingleOperationCompleted, userState)
    End Sub
    
    Private Sub OngetGenericArticlesByManufacturer6SingleOperationCompleted(ByVal arg As Object)
        ' Drops the result when no handler is attached.
        If (Not (Me.getGenericArticlesByManufacturer6SingleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the Single completed event, passing the error and cancellation status on
            ' unchanged.
            RaiseEvent getGenericArticlesByManufacturer6SingleCompleted(Me, New getGenericArticlesByManufacturer6SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getArticlesByIds2(ByVal in0 As ArticlesByIdsRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticlesByIds2Return")> ArticlesByIds2Response
        ' The request type is ArticlesByIdsRequest, while the operation and response carry the
        ' suffix 2. A caller therefore builds the same request type but gets an
        ' ArticlesByIds2Response back.
        Dim results() As Object = Me.Invoke("getArticlesByIds2", New Object() {in0})
        ' Casts the one returned element to ArticlesByIds2Response.
        Return CType(results(0),ArticlesByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getArticlesByIds2Async(ByVal in0 As ArticlesByIdsRequest)
        ' Calls the two-argument overload with a Nothing state.
        Me.getArticlesByIds2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getArticlesByIds2Async(ByVal in0 As ArticlesByIdsRequest, ByVal userState As Object)
        ' Caches this operation's callback the first time it is needed.
        If (Me.getArticlesByIds2OperationCompleted Is Nothing) Then
            Me.getArticlesByIds2OperationCompleted = AddressOf Me.OngetArticlesByIds2OperationCompleted
        End If
        ' Starts the remote getArticlesByIds2 call; its result arrives only through
        ' getArticlesByIds2Completed.
        Me.InvokeAsync("getArticlesByIds2", New Object() {in0}, Me.getArticlesByIds2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetArticlesByIds2OperationCompleted(ByVal arg As Object)
        ' Nothing is raised if no handler has subscribed.
        If (Not (Me.getArticlesByIds2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the completion data to getArticlesByIds2Completed handlers with this instance
            ' as the sender.
            RaiseEvent getArticlesByIds2Completed(Me, New getArticlesByIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
