' Wraps nine remote SOAP operations of one service endpoint on top of SoapHttpClientProtocol, and
' offers each as a blocking call and as an event-based asynchronous call. A blocking function
' passes its single request object to Invoke. Invoke serializes the request in RPC/encoded form,
' posts it to the configured Url, deserializes the reply, and this class casts the reply's first
' element to the operation's response type. An asynchronous pair forwards to InvokeAsync with a
' per-operation completion delegate, which is created on first use and then kept in a field. When
' the call ends, a private handler copies the library's completion arguments into an
' operation-specific event args object and raises the matching Completed event, so subscribers
' must attach before starting a call.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getArticleDocuments(ByVal in0 As ArticleDocumentsRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleDocumentsReturn")> ArticleDocumentsResponse
        ' Invoke finds this method's serialization metadata by the name string, so the string must
        ' match the function's own name exactly. A SOAP fault from the server comes out of this
        ' line as a SoapException, and an HTTP failure as a WebException, so the cast below runs
        ' only on success.
        Dim results() As Object = Me.Invoke("getArticleDocuments", New Object() {in0})
        ' Element 0 holds the deserialized return value, the part named getArticleDocumentsReturn
        ' by the attribute on the return type. Any further elements would be out parameters, and
        ' this signature has none. A missing reply value gives Nothing, and a reply of another
        ' type throws InvalidCastException.
        Return CType(results(0), ArticleDocumentsResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getArticleDocumentsAsync(ByVal in0 As ArticleDocumentsRequest)
        ' Passing Nothing as the state means calls started through this overload cannot be told
        ' apart in the event handler. A second such call started while the first is still pending
        ' is rejected by InvokeAsync, which needs a distinct state object for each pending call.
        Me.getArticleDocumentsAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getArticleDocumentsAsync(ByVal in0 As ArticleDocumentsRequest, ByVal userState As Object)
        ' The delegate is built once and reused by later calls, so repeated asynchronous calls do
        ' not each allocate a new one.
        If (Me.getArticleDocumentsOperationCompleted Is Nothing) Then
            Me.getArticleDocumentsOperationCompleted = AddressOf Me.OngetArticleDocumentsOperationCompleted
        End If
        ' Returns at once while the library runs the request in the background. The delegate is
        ' invoked through the synchronization context captured at this point, so a UI caller
        ' receives the Completed event on its own thread.
        Me.InvokeAsync("getArticleDocuments", New Object() {in0}, Me.getArticleDocumentsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the library's InvokeCompletedEventArgs typed as Object, because the callback
    ''' delegate takes a single Object argument.
    ''' </summary>
    Private Sub OngetArticleDocumentsOperationCompleted(ByVal arg As Object)
        ' getArticleDocumentsCompletedEvent is the backing field Visual Basic creates for the
        ' event. Testing it for Nothing skips building event args when no one is listening, so a
        ' result that finishes with no subscriber is dropped.
        If (Not (Me.getArticleDocumentsCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its completion delegate this argument type, so the cast matches
            ' for calls started by the method above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. When Error is set or
            ' Cancelled is true, Results holds no usable response, so subscribers should check
            ' those two first.
            RaiseEvent getArticleDocumentsCompleted(Me, New getArticleDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getThumbnailByArticleId(ByVal in0 As ThumbnailByArticleIdRequest) As <System.Xml.Serialization.SoapElementAttribute("getThumbnailByArticleIdReturn")> ThumbnailByArticleIdResponse
        ' Same round trip as the document lookup. The request goes out as the RPC part named in0,
        ' and the getThumbnailByArticleIdReturn element comes back mapped to
        ' ThumbnailByArticleIdResponse.
        Dim results() As Object = Me.Invoke("getThumbnailByArticleId", New Object() {in0})
        Return CType(results(0), ThumbnailByArticleIdResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getThumbnailByArticleIdAsync(ByVal in0 As ThumbnailByArticleIdRequest)
        ' Forwards with no state object, so only one thumbnail call started this way can be
        ' pending at a time on this instance.
        Me.getThumbnailByArticleIdAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getThumbnailByArticleIdAsync(ByVal in0 As ThumbnailByArticleIdRequest, ByVal userState As Object)
        If (Me.getThumbnailByArticleIdOperationCompleted Is Nothing) Then
            Me.getThumbnailByArticleIdOperationCompleted = AddressOf Me.OngetThumbnailByArticleIdOperationCompleted
        End If
        ' The operation name here must equal the one used by the blocking call, because both
        ' resolve the same attributed method.
        Me.InvokeAsync("getThumbnailByArticleId", New Object() {in0}, Me.getThumbnailByArticleIdOperationCompleted, userState)
    End Sub

    Private Sub OngetThumbnailByArticleIdOperationCompleted(ByVal arg As Object)
        ' A thumbnail call started before anyone subscribed raises nothing here, and its result is
        ' lost.
        If (Not (Me.getThumbnailByArticleIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getThumbnailByArticleIdCompleted(Me, New getThumbnailByArticleIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getCsgDocumentDataByArticleId2(ByVal in0 As CsgDocumentDataByArticleIdRequest) As <System.Xml.Serialization.SoapElementAttribute("getCsgDocumentDataByArticleId2Return")> CsgDocumentDataByArticleId2Response
        ' The request type carries no 2 suffix, unlike the operation and the response type. Only
        ' the response class and the return element name identify this second variant, so both
        ' must change together if the variant changes.
        Dim results() As Object = Me.Invoke("getCsgDocumentDataByArticleId2", New Object() {in0})
        Return CType(results(0), CsgDocumentDataByArticleId2Response)
    End Function

    '''<remarks/>
    Public Overloads Sub getCsgDocumentDataByArticleId2Async(ByVal in0 As CsgDocumentDataByArticleIdRequest)
        ' Both asynchronous overloads share one completion field, so the state-less overload
        ' differs only in the UserState its subscribers will see.
        Me.getCsgDocumentDataByArticleId2Async(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getCsgDocumentDataByArticleId2Async(ByVal in0 As CsgDocumentDataByArticleIdRequest, ByVal userState As Object)
        If (Me.getCsgDocumentDataByArticleId2OperationCompleted Is Nothing) Then
            Me.getCsgDocumentDataByArticleId2OperationCompleted = AddressOf Me.OngetCsgDocumentDataByArticleId2OperationCompleted
        End If
        ' A caller-supplied state object comes back untouched as UserState in the event, which
        ' lets one handler match each reply to the request that caused it.
        Me.InvokeAsync("getCsgDocumentDataByArticleId2", New Object() {in0}, Me.getCsgDocumentDataByArticleId2OperationCompleted, userState)
    End Sub

    Private Sub OngetCsgDocumentDataByArticleId2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getCsgDocumentDataByArticleId2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args wrap the same four values as the other operations. Their Results
            ' array is expected to carry a CsgDocumentDataByArticleId2Response in element 0.
            RaiseEvent getCsgDocumentDataByArticleId2Completed(Me, New getCsgDocumentDataByArticleId2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getCsgDocumentsByArticleId(ByVal in0 As CsgDocumentsByArticleIdRequest) As <System.Xml.Serialization.SoapElementAttribute("getCsgDocumentsByArticleIdReturn")> CsgDocumentsByArticleIdResponse
        ' Blocks the calling thread for the whole HTTP round trip, bounded by the Timeout property
        ' inherited from the base class.
        Dim results() As Object = Me.Invoke("getCsgDocumentsByArticleId", New Object() {in0})
        Return CType(results(0), CsgDocumentsByArticleIdResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getCsgDocumentsByArticleIdAsync(ByVal in0 As CsgDocumentsByArticleIdRequest)
        Me.getCsgDocumentsByArticleIdAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getCsgDocumentsByArticleIdAsync(ByVal in0 As CsgDocumentsByArticleIdRequest, ByVal userState As Object)
        If (Me.getCsgDocumentsByArticleIdOperationCompleted Is Nothing) Then
            Me.getCsgDocumentsByArticleIdOperationCompleted = AddressOf Me.OngetCsgDocumentsByArticleIdOperationCompleted
        End If
        ' Each operation has its own completion field and handler, so completions of this call
        ' never reach another operation's event.
        Me.InvokeAsync("getCsgDocumentsByArticleId", New Object() {in0}, Me.getCsgDocumentsByArticleIdOperationCompleted, userState)
    End Sub

    Private Sub OngetCsgDocumentsByArticleIdOperationCompleted(ByVal arg As Object)
        ' The backing field for the document-list event is read once per completion, so a
        ' subscriber added after the reply arrives does not see it.
        If (Not (Me.getCsgDocumentsByArticleIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getCsgDocumentsByArticleIdCompleted(Me, New getCsgDocumentsByArticleIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getCoordinatesByArticleDocument(ByVal in0 As CoordinatesByArticleDocumentRequest) As <System.Xml.Serialization.SoapElementAttribute("getCoordinatesByArticleDocumentReturn")> CoordinatesByArticleDocumentResponse
        ' The reply element getCoordinatesByArticleDocumentReturn must match the server's response
        ' part name, or deserialization yields no usable element 0.
        Dim results() As Object = Me.Invoke("getCoordinatesByArticleDocument", New Object() {in0})
        Return CType(results(0), CoordinatesByArticleDocumentResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getCoordinatesByArticleDocumentAsync(ByVal in0 As CoordinatesByArticleDocumentRequest)
        ' Convenience overload that makes the call without a correlation object.
        Me.getCoordinatesByArticleDocumentAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getCoordinatesByArticleDocumentAsync(ByVal in0 As CoordinatesByArticleDocumentRequest, ByVal userState As Object)
        If (Me.getCoordinatesByArticleDocumentOperationCompleted Is Nothing) Then
            ' The lazily stored delegate stays in place for the life of this client instance.
            Me.getCoordinatesByArticleDocumentOperationCompleted = AddressOf Me.OngetCoordinatesByArticleDocumentOperationCompleted
        End If
        Me.InvokeAsync("getCoordinatesByArticleDocument", New Object() {in0}, Me.getCoordinatesByArticleDocumentOperationCompleted, userState)
    End Sub

    Private Sub OngetCoordinatesByArticleDocumentOperationCompleted(ByVal arg As Object)
        If (Not (Me.getCoordinatesByArticleDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the captured synchronization context, so handlers that touch UI controls
            ' need no extra marshalling when the call began on a UI thread.
            RaiseEvent getCoordinatesByArticleDocumentCompleted(Me, New getCoordinatesByArticleDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getArticleDocumentsByDocId(ByVal in0 As ArticleDocumentsByDocIdRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleDocumentsByDocIdReturn")> ArticleDocumentsByDocIdResponse
        ' Request and response types pair one to one with the operation name. Changing the request
        ' class changes the encoded in0 part the server receives.
        Dim results() As Object = Me.Invoke("getArticleDocumentsByDocId", New Object() {in0})
        Return CType(results(0), ArticleDocumentsByDocIdResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getArticleDocumentsByDocIdAsync(ByVal in0 As ArticleDocumentsByDocIdRequest)
        ' Uses a Nothing state, with the same one-pending-call limit as the other state-less
        ' overloads.
        Me.getArticleDocumentsByDocIdAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getArticleDocumentsByDocIdAsync(ByVal in0 As ArticleDocumentsByDocIdRequest, ByVal userState As Object)
        If (Me.getArticleDocumentsByDocIdOperationCompleted Is Nothing) Then
            Me.getArticleDocumentsByDocIdOperationCompleted = AddressOf Me.OngetArticleDocumentsByDocIdOperationCompleted
        End If
        ' Starts the by-document-id lookup in the background and returns before the server
        ' replies.
        Me.InvokeAsync("getArticleDocumentsByDocId", New Object() {in0}, Me.getArticleDocumentsByDocIdOperationCompleted, userState)
    End Sub

    Private Sub OngetArticleDocumentsByDocIdOperationCompleted(ByVal arg As Object)
        ' Skips all work when the by-document-id event has no handlers attached.
        If (Not (Me.getArticleDocumentsByDocIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getArticleDocumentsByDocIdCompleted(Me, New getArticleDocumentsByDocIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getArticleHasAccessoryList(ByVal in0 As ArticleHasAccessoryListRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleHasAccessoryListReturn")> ArticleHasAccessoryListResponse
        ' Returns whatever ArticleHasAccessoryListResponse the server builds. Faults surface as
        ' exceptions rather than as an empty response.
        Dim results() As Object = Me.Invoke("getArticleHasAccessoryList", New Object() {in0})
        Return CType(results(0), ArticleHasAccessoryListResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getArticleHasAccessoryListAsync(ByVal in0 As ArticleHasAccessoryListRequest)
        Me.getArticleHasAccessoryListAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getArticleHasAccessoryListAsync(ByVal in0 As ArticleHasAccessoryListRequest, ByVal userState As Object)
        ' The handler for this operation is stored the first time an asynchronous accessory-check
        ' call is made.
        If (Me.getArticleHasAccessoryListOperationCompleted Is Nothing) Then
            Me.getArticleHasAccessoryListOperationCompleted = AddressOf Me.OngetArticleHasAccessoryListOperationCompleted
        End If
        Me.InvokeAsync("getArticleHasAccessoryList", New Object() {in0}, Me.getArticleHasAccessoryListOperationCompleted, userState)
    End Sub

    Private Sub OngetArticleHasAccessoryListOperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleHasAccessoryListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers of the accessory-check event receive a typed args object rather than the
            ' raw InvokeCompletedEventArgs.
            RaiseEvent getArticleHasAccessoryListCompleted(Me, New getArticleHasAccessoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getArticleAccessoryList4(ByVal in0 As ArticleAccessoryListRequest) As <System.Xml.Serialization.SoapElementAttribute("getArticleAccessoryList4Return")> ArticleAccessoryList4Response
        ' The request class ArticleAccessoryListRequest has no 4 suffix, while the response and
        ' operation carry one. The request shape is therefore shared by name with any other
        ' accessory-list variant that uses the same class.
        Dim results() As Object = Me.Invoke("getArticleAccessoryList4", New Object() {in0})
        Return CType(results(0), ArticleAccessoryList4Response)
    End Function

    '''<remarks/>
    Public Overloads Sub getArticleAccessoryList4Async(ByVal in0 As ArticleAccessoryListRequest)
        ' Forwards to the state-taking overload with Nothing.
        Me.getArticleAccessoryList4Async(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getArticleAccessoryList4Async(ByVal in0 As ArticleAccessoryListRequest, ByVal userState As Object)
        If (Me.getArticleAccessoryList4OperationCompleted Is Nothing) Then
            Me.getArticleAccessoryList4OperationCompleted = AddressOf Me.OngetArticleAccessoryList4OperationCompleted
        End If
        ' The operation name string matches the blocking call above, so both paths send identical
        ' SOAP requests.
        Me.InvokeAsync("getArticleAccessoryList4", New Object() {in0}, Me.getArticleAccessoryList4OperationCompleted, userState)
    End Sub

    Private Sub OngetArticleAccessoryList4OperationCompleted(ByVal arg As Object)
        If (Not (Me.getArticleAccessoryList4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied straight from the library, so a failed accessory-list
            ' call still raises this event, with Error set.
            RaiseEvent getArticleAccessoryList4Completed(Me, New getArticleAccessoryList4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getArticlePartList2(ByVal in0 As ArticlePartList2Request) As <System.Xml.Serialization.SoapElementAttribute("getArticlePartList2Return")> ArticlePartList2Response
        ' Blocking call for the part list, serialized the same way as the other operations and
        ' returning the getArticlePartList2Return element.
        Dim results() As Object = Me.Invoke("getArticlePartList2", New Object() {in0})
        Return CType(results(0), ArticlePartList2Response)
    End Function

    '''<remarks/>
    Public Overloads Sub getArticlePartList2Async(ByVal in0 As ArticlePartList2Request)
        Me.getArticlePartList2Async(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getArticlePartList2Async(ByVal in0 As ArticlePartList2Request, ByVal userState As Object)
        If (Me.getArticlePartList2OperationCompleted Is Nothing) Then
            Me.getArticlePartList2OperationCompleted = AddressOf Me.OngetArticlePartList2OperationCompleted
        End If
        ' Starts the part-list call in the background. The reply reaches
        ' OngetArticlePartList2OperationCompleted through the stored delegate.
        Me.InvokeAsync("getArticlePartList2", New Object() {in0}, Me.getArticlePartList2OperationCompleted, userState)
    End Sub

    Private Sub OngetArticlePartList2OperationCompleted(ByVal arg As Object)
        ' Last of the nine handlers, with the same subscriber check, so part-list results without
        ' listeners are discarded.
        If (Not (Me.getArticlePartList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getArticlePartList2Completed(Me, New getArticlePartList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
