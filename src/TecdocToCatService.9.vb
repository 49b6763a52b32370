' Exposes the remote service's SOAP RPC operations as typed methods on a client proxy. Each
' operation comes in three forms. A blocking function passes the request to Invoke and casts the
' first returned object to the response type. An async overload pair starts InvokeAsync, and a
' private handler turns the framework's InvokeCompletedEventArgs into a typed Completed event.
' Each operation caches its callback delegate in its own field on first use, and async callers
' must attach to the matching Completed event or the outcome is dropped.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleByIds2Single(ByVal in0 As VehicleByIds2SingleRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleByIds2SingleReturn")> VehicleByIds2Response
        ' Invoke finds the SOAP metadata for this call by name, so the string must stay identical
        ' to this function's name; the request travels as the single RPC parameter, and a SOAP
        ' fault surfaces as a thrown SoapException rather than a return value.
        Dim results() As Object = Me.Invoke("getVehicleByIds2Single", New Object() {in0})
        ' Invoke returns the return value followed by any out parameters; this operation has none,
        ' so the array holds one element and index 0 is the response, while a reply of another
        ' type makes CType throw InvalidCastException.
        Return CType(results(0),VehicleByIds2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVehicleByIds2SingleAsync(ByVal in0 As VehicleByIds2SingleRequest)
        ' Passing Nothing as userState means a second stateless call of this kind cannot start
        ' while one is pending, because the base class requires a distinct state object for each
        ' outstanding call.
        Me.getVehicleByIds2SingleAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVehicleByIds2SingleAsync(ByVal in0 As VehicleByIds2SingleRequest, ByVal userState As Object)
        ' The delegate is built once per proxy instance and reused by every later async call of
        ' this operation.
        If (Me.getVehicleByIds2SingleOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions return through the handler below on
            ' the same proxy.
            Me.getVehicleByIds2SingleOperationCompleted = AddressOf Me.OngetVehicleByIds2SingleOperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply, a fault or a cancellation arrives, the
        ' callback is posted to the synchronization context captured here, so in a UI app the
        ' event fires on the calling thread.
        Me.InvokeAsync("getVehicleByIds2Single", New Object() {in0}, Me.getVehicleByIds2SingleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the framework's untyped completion argument and republishes it as this operation's
    ''' typed event.
    ''' </summary>
    Private Sub OngetVehicleByIds2SingleOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing when no handler is attached, and in that case the
        ' result, including any error, is discarded.
        If (Not (Me.getVehicleByIds2SingleCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds for
            ' calls started by the overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values are copied unchanged; handlers must check Error and Cancelled first,
            ' since Results may be Nothing when either is set.
            RaiseEvent getVehicleByIds2SingleCompleted(Me, New getVehicleByIds2SingleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxlesManufacturers2(ByVal in0 As AxlesManufacturers2Request) As <System.Xml.Serialization.SoapElementAttribute("getAxlesManufacturers2Return")> AxlesManufacturers2Response
        ' Same RPC pattern as the vehicle lookup; the operation string must match the function
        ' name for Invoke's lookup.
        Dim results() As Object = Me.Invoke("getAxlesManufacturers2", New Object() {in0})
        ' If the response deserializes to Nothing, CType returns Nothing instead of throwing, so
        ' callers should test the result.
        Return CType(results(0),AxlesManufacturers2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxlesManufacturers2Async(ByVal in0 As AxlesManufacturers2Request)
        ' To run several of these requests at once or to cancel one, use the two-argument overload
        ' with a distinct state object.
        Me.getAxlesManufacturers2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxlesManufacturers2Async(ByVal in0 As AxlesManufacturers2Request, ByVal userState As Object)
        If (Me.getAxlesManufacturers2OperationCompleted Is Nothing) Then
            Me.getAxlesManufacturers2OperationCompleted = AddressOf Me.OngetAxlesManufacturers2OperationCompleted
        End If
        ' The userState given here comes back unchanged in the Completed event args and is the key
        ' CancelAsync uses to find this call.
        Me.InvokeAsync("getAxlesManufacturers2", New Object() {in0}, Me.getAxlesManufacturers2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxlesManufacturers2OperationCompleted(ByVal arg As Object)
        ' The check happens at completion time, so a handler attached after the call started but
        ' before it finished still receives the result.
        If (Not (Me.getAxlesManufacturers2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxlesManufacturers2Completed(Me, New getAxlesManufacturers2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleModels(ByVal in0 As AxleModelsRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleModelsReturn")> AxleModelsResponse
        ' The request is SOAP-encoded under the request namespace in the attribute above as the
        ' single RPC argument.
        Dim results() As Object = Me.Invoke("getAxleModels", New Object() {in0})
        ' Example: a results array of one AxleModelsResponse yields that object, with no out
        ' parameters after it.
        Return CType(results(0),AxleModelsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxleModelsAsync(ByVal in0 As AxleModelsRequest)
        Me.getAxleModelsAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxleModelsAsync(ByVal in0 As AxleModelsRequest, ByVal userState As Object)
        ' Each operation has its own cached delegate field, so callbacks of different operations
        ' never cross.
        If (Me.getAxleModelsOperationCompleted Is Nothing) Then
            Me.getAxleModelsOperationCompleted = AddressOf Me.OngetAxleModelsOperationCompleted
        End If
        ' Network failures and SOAP faults do not throw here; they appear later in the Error
        ' property of the Completed event args.
        Me.InvokeAsync("getAxleModels", New Object() {in0}, Me.getAxleModelsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleModelsOperationCompleted(ByVal arg As Object)
        If (Not (Me.getAxleModelsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True only when CancelAsync was called with this call's userState before
            ' the reply arrived.
            RaiseEvent getAxleModelsCompleted(Me, New getAxleModelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleBrakeSizes(ByVal in0 As AxleBrakeSizesRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleBrakeSizesReturn")> AxleBrakeSizesResponse
        ' Blocks the calling thread until the service replies or the proxy's Timeout elapses, in
        ' which case a WebException is thrown.
        Dim results() As Object = Me.Invoke("getAxleBrakeSizes", New Object() {in0})
        Return CType(results(0),AxleBrakeSizesResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxleBrakeSizesAsync(ByVal in0 As AxleBrakeSizesRequest)
        Me.getAxleBrakeSizesAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxleBrakeSizesAsync(ByVal in0 As AxleBrakeSizesRequest, ByVal userState As Object)
        If (Me.getAxleBrakeSizesOperationCompleted Is Nothing) Then
            Me.getAxleBrakeSizesOperationCompleted = AddressOf Me.OngetAxleBrakeSizesOperationCompleted
        End If
        ' The operation name string selects both the SOAP action and the response type Invoke
        ' expects to deserialize.
        Me.InvokeAsync("getAxleBrakeSizes", New Object() {in0}, Me.getAxleBrakeSizesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleBrakeSizesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getAxleBrakeSizesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the deserialized reply array, whose element 0 is the
            ' AxleBrakeSizesResponse on success.
            RaiseEvent getAxleBrakeSizesCompleted(Me, New getAxleBrakeSizesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleStyles(ByVal in0 As AxleStylesRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleStylesReturn")> AxleStylesResponse
        ' Same blocking call shape; only the operation name and the request and response types
        ' differ.
        Dim results() As Object = Me.Invoke("getAxleStyles", New Object() {in0})
        Return CType(results(0),AxleStylesResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxleStylesAsync(ByVal in0 As AxleStylesRequest)
        Me.getAxleStylesAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxleStylesAsync(ByVal in0 As AxleStylesRequest, ByVal userState As Object)
        If (Me.getAxleStylesOperationCompleted Is Nothing) Then
            Me.getAxleStylesOperationCompleted = AddressOf Me.OngetAxleStylesOperationCompleted
        End If
        ' Several style requests may be pending at once as long as each has its own userState.
        Me.InvokeAsync("getAxleStyles", New Object() {in0}, Me.getAxleStylesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleStylesOperationCompleted(ByVal arg As Object)
        ' No handler attached means the completion ends here without building event args.
        If (Not (Me.getAxleStylesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxleStylesCompleted(Me, New getAxleStylesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleTypes(ByVal in0 As AxleTypesRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleTypesReturn")> AxleTypesResponse
        ' The request is passed as a one-element object array because the RPC operation takes
        ' exactly one parameter.
        Dim results() As Object = Me.Invoke("getAxleTypes", New Object() {in0})
        Return CType(results(0),AxleTypesResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxleTypesAsync(ByVal in0 As AxleTypesRequest)
        Me.getAxleTypesAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxleTypesAsync(ByVal in0 As AxleTypesRequest, ByVal userState As Object)
        If (Me.getAxleTypesOperationCompleted Is Nothing) Then
            Me.getAxleTypesOperationCompleted = AddressOf Me.OngetAxleTypesOperationCompleted
        End If
        ' Returns before any network traffic completes; the outcome is reported only through
        ' getAxleTypesCompleted.
        Me.InvokeAsync("getAxleTypes", New Object() {in0}, Me.getAxleTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getAxleTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxleTypesCompleted(Me, New getAxleTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleIdByTypeManCriteria2(ByVal in0 As AxleIdByTypeManCriteria2Request) As <System.Xml.Serialization.SoapElementAttribute("getAxleIdByTypeManCriteria2Return")> AxleIdByTypeManCriteria2Response
        ' This operation and the Criteria3 one are separate RPC calls with separate request and
        ' response types, so they are not interchangeable.
        Dim results() As Object = Me.Invoke("getAxleIdByTypeManCriteria2", New Object() {in0})
        Return CType(results(0),AxleIdByTypeManCriteria2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxleIdByTypeManCriteria2Async(ByVal in0 As AxleIdByTypeManCriteria2Request)
        Me.getAxleIdByTypeManCriteria2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxleIdByTypeManCriteria2Async(ByVal in0 As AxleIdByTypeManCriteria2Request, ByVal userState As Object)
        If (Me.getAxleIdByTypeManCriteria2OperationCompleted Is Nothing) Then
            Me.getAxleIdByTypeManCriteria2OperationCompleted = AddressOf Me.OngetAxleIdByTypeManCriteria2OperationCompleted
        End If
        ' The delegate passed here is the cached field, guaranteed set by the check just above.
        Me.InvokeAsync("getAxleIdByTypeManCriteria2", New Object() {in0}, Me.getAxleIdByTypeManCriteria2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleIdByTypeManCriteria2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getAxleIdByTypeManCriteria2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive this proxy as sender, which lets one handler serve several proxy
            ' instances.
            RaiseEvent getAxleIdByTypeManCriteria2Completed(Me, New getAxleIdByTypeManCriteria2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleIdByTypeManCriteria3(ByVal in0 As AxleIdByTypeManCriteria3Request) As <System.Xml.Serialization.SoapElementAttribute("getAxleIdByTypeManCriteria3Return")> AxleIdByTypeManCriteria3Response
        ' Blocks until the reply arrives; faults are thrown, not returned.
        Dim results() As Object = Me.Invoke("getAxleIdByTypeManCriteria3", New Object() {in0})
        Return CType(results(0),AxleIdByTypeManCriteria3Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxleIdByTypeManCriteria3Async(ByVal in0 As AxleIdByTypeManCriteria3Request)
        Me.getAxleIdByTypeManCriteria3Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxleIdByTypeManCriteria3Async(ByVal in0 As AxleIdByTypeManCriteria3Request, ByVal userState As Object)
        If (Me.getAxleIdByTypeManCriteria3OperationCompleted Is Nothing) Then
            Me.getAxleIdByTypeManCriteria3OperationCompleted = AddressOf Me.OngetAxleIdByTypeManCriteria3OperationCompleted
        End If
        ' The userState object is held by the base class until completion, so it should not be
        ' reused for another pending call.
        Me.InvokeAsync("getAxleIdByTypeManCriteria3", New Object() {in0}, Me.getAxleIdByTypeManCriteria3OperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleIdByTypeManCriteria3OperationCompleted(ByVal arg As Object)
        If (Not (Me.getAxleIdByTypeManCriteria3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxleIdByTypeManCriteria3Completed(Me, New getAxleIdByTypeManCriteria3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleKeyNumbers(ByVal in0 As AxleKeyNumbersRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleKeyNumbersReturn")> AxleKeyNumbersResponse
        ' Fetches key numbers through the same synchronous Invoke path as the other axle lookups.
        Dim results() As Object = Me.Invoke("getAxleKeyNumbers", New Object() {in0})
        Return CType(results(0),AxleKeyNumbersResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxleKeyNumbersAsync(ByVal in0 As AxleKeyNumbersRequest)
        Me.getAxleKeyNumbersAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxleKeyNumbersAsync(ByVal in0 As AxleKeyNumbersRequest, ByVal userState As Object)
        If (Me.getAxleKeyNumbersOperationCompleted Is Nothing) Then
            Me.getAxleKeyNumbersOperationCompleted = AddressOf Me.OngetAxleKeyNumbersOperationCompleted
        End If
        ' Completion is reported through getAxleKeyNumbersCompleted.
        Me.InvokeAsync("getAxleKeyNumbers", New Object() {in0}, Me.getAxleKeyNumbersOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxleKeyNumbersOperationCompleted(ByVal arg As Object)
        If (Not (Me.getAxleKeyNumbersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled pass through unchanged, so a failed lookup reaches the handler
            ' as an event, not as an exception.
            RaiseEvent getAxleKeyNumbersCompleted(Me, New getAxleKeyNumbersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxleIdByKeyNumber(ByVal in0 As AxleIdByKeyNumberRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxleIdByKeyNumberReturn")> AxleIdByKeyNumberResponse
        ' The result can feed further axle lookups; this call blocks until the service replies.
        Dim results() As Object = Me.Invoke("getAxleIdByKeyNumber", New Object() {in0})
        ' Element 0 holds the response, and a Nothing reply passes through the cast unchanged.
        Return CType(results(0),AxleIdByKeyNumberResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxleIdByKeyNumberAsync(ByVal in0 As AxleIdByKeyNumberRequest)
        ' Forwards with Nothing as userState, so only one such stateless call may be pending at a
        ' time.
        Me.getAxleIdByKeyNumberAsync(in0, Nothing)
    End Sub
    
End Class
