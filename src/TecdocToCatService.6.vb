' Client-side SOAP proxy methods for a remote catalog service, built on SoapHttpClientProtocol.
' Each remote operation comes as a group: a blocking function, two asynchronous overloads, and a
' private completion handler. The blocking function wraps its single request object in a
' one-element array, sends it with Invoke, and casts the first returned value to the matching
' response type. The asynchronous path sends the same request with InvokeAsync through a
' completion delegate that is created once and then reused. When the reply arrives, the handler
' repackages the base class's completion data into a typed event and raises it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs after an asynchronous getManufacturerInfosById call finishes, turning the untyped
    ''' callback argument into that operation's typed Completed event.
    ''' </summary>
    Private Sub OngetManufacturerInfosByIdOperationCompleted(ByVal arg As Object)
        ' The hidden backing field of a Visual Basic event is Nothing while no handler is
        ' attached, so this check skips building event args that nobody would receive.
        If (Not (Me.getManufacturerInfosByIdCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
            ' matches what the base class passes in.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any fault or transport failure and Cancelled reports CancelAsync, so
            ' subscribers must check both before reading the result; the async path does not throw
            ' these to the caller.
            RaiseEvent getManufacturerInfosByIdCompleted(Me, New getManufacturerInfosByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getManufacturerInfosById2(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ManufacturerInfosById2Request) As <System.Xml.Serialization.SoapElementAttribute("getManufacturerInfosById2Return")> ManufacturerInfosById2Response
        ' The string must equal the name of the method carrying the SoapRpcMethodAttribute,
        ' because Invoke finds the call metadata by that name; renaming the function alone breaks
        ' the call. A failure here surfaces as an exception, for example a SoapException for a
        ' server fault.
        Dim results() As Object = Me.Invoke("getManufacturerInfosById2", New Object() {in0})
        ' With one input parameter and no ByRef parameters, Invoke returns a one-element array
        ' whose element 0 is the deserialized return value; the cast throws InvalidCastException
        ' if that object is of another type.
        Return CType(results(0),ManufacturerInfosById2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getManufacturerInfosById2Async(ByVal in0 As ManufacturerInfosById2Request)
        ' Passing Nothing as userState leaves the call without a token that CancelAsync could
        ' later match.
        Me.getManufacturerInfosById2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getManufacturerInfosById2Async(ByVal in0 As ManufacturerInfosById2Request, ByVal userState As Object)
        ' The callback delegate is built only on the first asynchronous call and kept in the
        ' field, so later calls reuse the same delegate instead of allocating a new one each time.
        If (Me.getManufacturerInfosById2OperationCompleted Is Nothing) Then
            Me.getManufacturerInfosById2OperationCompleted = AddressOf Me.OngetManufacturerInfosById2OperationCompleted
        End If
        ' Returns at once; the base class later invokes the callback with the outcome, posting it
        ' through the synchronization context captured when this call starts, which lets UI
        ' handlers update controls directly.
        Me.InvokeAsync("getManufacturerInfosById2", New Object() {in0}, Me.getManufacturerInfosById2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for getManufacturerInfosById2; it does nothing when no handler has
    ''' subscribed to getManufacturerInfosById2Completed.
    ''' </summary>
    Private Sub OngetManufacturerInfosById2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getManufacturerInfosById2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getManufacturerInfosById2Completed(Me, New getManufacturerInfosById2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleManufacturers2(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As VehicleManufacturers2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleManufacturers2Return")> VehicleManufacturers2Response
        ' RPC-style call: the request goes out as a wrapper element named after the operation,
        ' with the argument serialized as the element in0, as the parameter's SoapElementAttribute
        ' declares.
        Dim results() As Object = Me.Invoke("getVehicleManufacturers2", New Object() {in0})
        Return CType(results(0),VehicleManufacturers2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVehicleManufacturers2Async(ByVal in0 As VehicleManufacturers2Request)
        ' Convenience overload that forwards with no user state.
        Me.getVehicleManufacturers2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVehicleManufacturers2Async(ByVal in0 As VehicleManufacturers2Request, ByVal userState As Object)
        ' The delegate is created once per proxy instance, so every getVehicleManufacturers2 call
        ' made asynchronously on this instance reports through one handler.
        If (Me.getVehicleManufacturers2OperationCompleted Is Nothing) Then
            Me.getVehicleManufacturers2OperationCompleted = AddressOf Me.OngetVehicleManufacturers2OperationCompleted
        End If
        ' userState travels with the request and comes back unchanged in the event args, so
        ' callers can tell overlapping requests apart.
        Me.InvokeAsync("getVehicleManufacturers2", New Object() {in0}, Me.getVehicleManufacturers2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Copies Results, Error, Cancelled and UserState into the typed args, whose Result property
    ''' can then expose the response as VehicleManufacturers2Response.
    ''' </summary>
    Private Sub OngetVehicleManufacturers2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleManufacturers2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleManufacturers2Completed(Me, New getVehicleManufacturers2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleManufacturers3(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As VehicleManufacturers3Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleManufacturers3Return")> VehicleManufacturers3Response
        ' The reply element is read under the name given by the return value's
        ' SoapElementAttribute, getVehicleManufacturers3Return; if that name differs from the
        ' service's reply, deserialization of the return fails.
        Dim results() As Object = Me.Invoke("getVehicleManufacturers3", New Object() {in0})
        Return CType(results(0),VehicleManufacturers3Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVehicleManufacturers3Async(ByVal in0 As VehicleManufacturers3Request)
        ' Same as calling the two-argument overload with userState set to Nothing.
        Me.getVehicleManufacturers3Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVehicleManufacturers3Async(ByVal in0 As VehicleManufacturers3Request, ByVal userState As Object)
        ' The AddressOf delegate points at the private handler below, which exists only to bridge
        ' the base class callback to the public event.
        If (Me.getVehicleManufacturers3OperationCompleted Is Nothing) Then
            Me.getVehicleManufacturers3OperationCompleted = AddressOf Me.OngetVehicleManufacturers3OperationCompleted
        End If
        Me.InvokeAsync("getVehicleManufacturers3", New Object() {in0}, Me.getVehicleManufacturers3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the captured context, so a Windows Forms or WPF handler can touch controls without
    ''' marshaling.
    ''' </summary>
    Private Sub OngetVehicleManufacturers3OperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleManufacturers3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleManufacturers3Completed(Me, New getVehicleManufacturers3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleModels2(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As VehicleModels2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleModels2Return")> VehicleModels2Response
        ' A blocking call; the calling thread waits for the full round trip, bounded by the
        ' Timeout property inherited from the base class.
        Dim results() As Object = Me.Invoke("getVehicleModels2", New Object() {in0})
        Return CType(results(0),VehicleModels2Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVehicleModels2Async(ByVal in0 As VehicleModels2Request)
        ' Forwards to the two-argument overload, so both overloads share a single completion path.
        Me.getVehicleModels2Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVehicleModels2Async(ByVal in0 As VehicleModels2Request, ByVal userState As Object)
        ' Lazy initialization: a Nothing field is the only cue that the delegate has not yet been
        ' created.
        If (Me.getVehicleModels2OperationCompleted Is Nothing) Then
            Me.getVehicleModels2OperationCompleted = AddressOf Me.OngetVehicleModels2OperationCompleted
        End If
        Me.InvokeAsync("getVehicleModels2", New Object() {in0}, Me.getVehicleModels2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for getVehicleModels2; when Error is set, reading Result on the raised
    ''' args throws rather than returning Nothing.
    ''' </summary>
    Private Sub OngetVehicleModels2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleModels2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleModels2Completed(Me, New getVehicleModels2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleModels3(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As VehicleModels3Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleModels3Return")> VehicleModels3Response
        ' The operation name string and the method name must stay in step.
        Dim results() As Object = Me.Invoke("getVehicleModels3", New Object() {in0})
        Return CType(results(0),VehicleModels3Response)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVehicleModels3Async(ByVal in0 As VehicleModels3Request)
        Me.getVehicleModels3Async(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVehicleModels3Async(ByVal in0 As VehicleModels3Request, ByVal userState As Object)
        ' Field and handler names follow the operation's name, so adding an operation means
        ' repeating this field, handler and event trio with matching names.
        If (Me.getVehicleModels3OperationCompleted Is Nothing) Then
            Me.getVehicleModels3OperationCompleted = AddressOf Me.OngetVehicleModels3OperationCompleted
        End If
        Me.InvokeAsync("getVehicleModels3", New Object() {in0}, Me.getVehicleModels3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Nothing is raised if no handler has subscribed, and the reply is then discarded.
    ''' </summary>
    Private Sub OngetVehicleModels3OperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleModels3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleModels3Completed(Me, New getVehicleModels3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getAxisConfigurations(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As AxisConfigurationsRequest) As <System.Xml.Serialization.SoapElementAttribute("getAxisConfigurationsReturn")> AxisConfigurationsResponse
        ' The request object is serialized with SOAP encoding because of the RPC method attribute,
        ' so its type needs SOAP-compatible XML serialization attributes.
        Dim results() As Object = Me.Invoke("getAxisConfigurations", New Object() {in0})
        Return CType(results(0),AxisConfigurationsResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getAxisConfigurationsAsync(ByVal in0 As AxisConfigurationsRequest)
        Me.getAxisConfigurationsAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getAxisConfigurationsAsync(ByVal in0 As AxisConfigurationsRequest, ByVal userState As Object)
        ' The same delegate serves every pending getAxisConfigurations call on this instance.
        If (Me.getAxisConfigurationsOperationCompleted Is Nothing) Then
            Me.getAxisConfigurationsOperationCompleted = AddressOf Me.OngetAxisConfigurationsOperationCompleted
        End If
        Me.InvokeAsync("getAxisConfigurations", New Object() {in0}, Me.getAxisConfigurationsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetAxisConfigurationsOperationCompleted(ByVal arg As Object)
        ' The check only avoids allocating args for a missing subscriber.
        If (Not (Me.getAxisConfigurationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getAxisConfigurationsCompleted(Me, New getAxisConfigurationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getConstructionTypes(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As ConstructionTypesRequest) As <System.Xml.Serialization.SoapElementAttribute("getConstructionTypesReturn")> ConstructionTypesResponse
        ' SoapAction is the empty string here, as set by the first argument of the method
        ' attribute.
        Dim results() As Object = Me.Invoke("getConstructionTypes", New Object() {in0})
        Return CType(results(0),ConstructionTypesResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getConstructionTypesAsync(ByVal in0 As ConstructionTypesRequest)
        Me.getConstructionTypesAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getConstructionTypesAsync(ByVal in0 As ConstructionTypesRequest, ByVal userState As Object)
        If (Me.getConstructionTypesOperationCompleted Is Nothing) Then
            Me.getConstructionTypesOperationCompleted = AddressOf Me.OngetConstructionTypesOperationCompleted
        End If
        ' Several calls may be pending at once; each reports separately through the same event.
        Me.InvokeAsync("getConstructionTypes", New Object() {in0}, Me.getConstructionTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OngetConstructionTypesOperationCompleted(ByVal arg As Object)
        ' Handlers added after the call starts still receive the event, because subscription is
        ' checked only when the reply arrives.
        If (Not (Me.getConstructionTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getConstructionTypesCompleted(Me, New getConstructionTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getFuelTypes(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As FuelTypesRequest) As <System.Xml.Serialization.SoapElementAttribute("getFuelTypesReturn")> FuelTypesResponse
        ' Invoke passes the array to the serializer in parameter order, so the one element lines
        ' up with in0.
        Dim results() As Object = Me.Invoke("getFuelTypes", New Object() {in0})
        Return CType(results(0),FuelTypesResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getFuelTypesAsync(ByVal in0 As FuelTypesRequest)
        Me.getFuelTypesAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getFuelTypesAsync(ByVal in0 As FuelTypesRequest, ByVal userState As Object)
        ' Assigning the delegate is not synchronized, but a race here would only build two
        ' equivalent delegates.
        If (Me.getFuelTypesOperationCompleted Is Nothing) Then
            Me.getFuelTypesOperationCompleted = AddressOf Me.OngetFuelTypesOperationCompleted
        End If
        Me.InvokeAsync("getFuelTypes", New Object() {in0}, Me.getFuelTypesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler signature takes Object because the base class's callback delegate type demands
    ''' it.
    ''' </summary>
    Private Sub OngetFuelTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.getFuelTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getFuelTypesCompleted(Me, New getFuelTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByCarTypeManuIdTerm(<System.Xml.Serialization.SoapElementAttribute("in0")> ByVal in0 As VehicleIdsByCarTypeManuIdTermRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByCarTypeManuIdTermReturn")> VehicleIdsByCarTypeManuIdTermResponse
        ' If the cast fails or the server returns a fault, the exception propagates to the caller
        ' of this function.
        Dim results() As Object = Me.Invoke("getVehicleIdsByCarTypeManuIdTerm", New Object() {in0})
        Return CType(results(0),VehicleIdsByCarTypeManuIdTermResponse)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getVehicleIdsByCarTypeManuIdTermAsync(ByVal in0 As VehicleIdsByCarTypeManuIdTermRequest)
        ' No userState means the call cannot later be singled out by CancelAsync.
        Me.getVehicleIdsByCarTypeManuIdTermAsync(in0, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getVehicleIdsByCarTypeManuIdTermAsync(ByVal in0 As VehicleIdsByCarTypeManuIdTermRequest, ByVal userState As Object)
        ' Same lazy setup as the other operations.
        If (Me.getVehicleIdsByCarTypeManuIdTermOperationCompleted Is Nothing) Then
            Me.getVehicleIdsByCarTypeManuIdTermOperationCompleted = AddressOf Me.OngetVehicleIdsByCarTypeManuIdTermOperationCompleted
        End If
        ' Passing the stored delegate here connects the reply to
        ' OngetVehicleIdsByCarTypeManuIdTermOperationCompleted.
        Me.InvokeAsync("getVehicleIdsByCarTypeManuIdTerm", New Object() {in0}, Me.getVehicleIdsByCarTypeManuIdTermOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByCarTypeManuIdTermOperationCompleted(ByVal arg As Object)
        ' Completion handler for the last operation; it follows the same pattern as the others.
        If (Not (Me.getVehicleIdsByCarTypeManuIdTermCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is handed back as-is, so the caller receives the same object it passed to
            ' getVehicleIdsByCarTypeManuIdTermAsync.
            RaiseEvent getVehicleIdsByCarTypeManuIdTermCompleted(Me, New getVehicleIdsByCarTypeManuIdTermCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
