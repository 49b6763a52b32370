' Calls operations of a remote SOAP vehicle-lookup service and offers each operation in three
' forms: a blocking call, a pair of async overloads, and a private completion handler that turns
' the framework callback into a public event. Each blocking method passes the operation name and
' its single request object to the inherited Invoke. Invoke serializes them in RPC/encoded style
' and returns the deserialized response as the first element of an object array. The async path
' runs from Async(in0) to Async(in0, userState), then to InvokeAsync, then to the private
' On…OperationCompleted handler, and finally to the public …Completed event. State shared across
' calls is one cached callback delegate per operation, created on first use, so callers must
' subscribe to the matching Completed event before the call finishes or the response is dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The empty first argument is the SOAPAction header value sent with the request. The two
    ''' namespaces qualify the RPC wrapper element, which takes the operation name passed to Invoke,
    ''' so that string and this attribute must stay in step with the service contract.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByCarTypeManuIdTerm2(ByVal in0 As VehicleIdsByCarTypeManuIdTerm2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByCarTypeManuIdTerm2Return")> VehicleIdsByCarTypeManuIdTerm2Response
        ' Blocks until the response arrives. A SOAP fault from the server surfaces as a
        ' SoapException thrown from here, and a transport failure surfaces as a WebException, so
        ' neither becomes a Nothing result.
        Dim results() As Object = Me.Invoke("getVehicleIdsByCarTypeManuIdTerm2", New Object() {in0})
        ' Element 0 of the array is always the return value, and any out parameters would follow
        ' it. If the service returns an empty element, the cast yields Nothing rather than
        ' throwing.
        Return CType(results(0),VehicleIdsByCarTypeManuIdTerm2Response)
    End Function
    
    ''' <summary>
    ''' Convenience overload that starts the call with no userState, so the completion event reports
    ''' Nothing as UserState.
    ''' </summary>
    Public Overloads Sub getVehicleIdsByCarTypeManuIdTerm2Async(ByVal in0 As VehicleIdsByCarTypeManuIdTerm2Request)
        Me.getVehicleIdsByCarTypeManuIdTerm2Async(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState travels with the request and comes back in the event args, which lets a caller
    ''' tell overlapping calls apart or cancel one through the inherited CancelAsync.
    ''' </summary>
    Public Overloads Sub getVehicleIdsByCarTypeManuIdTerm2Async(ByVal in0 As VehicleIdsByCarTypeManuIdTerm2Request, ByVal userState As Object)
        ' The callback delegate is built once and reused for every later call of this operation,
        ' instead of allocating a new delegate each time.
        If (Me.getVehicleIdsByCarTypeManuIdTerm2OperationCompleted Is Nothing) Then
            Me.getVehicleIdsByCarTypeManuIdTerm2OperationCompleted = AddressOf Me.OngetVehicleIdsByCarTypeManuIdTerm2OperationCompleted
        End If
        ' Returns at once. The framework later invokes the cached callback through the
        ' synchronization context captured here, so in a UI application the Completed event fires
        ' on the thread that started the call.
        Me.InvokeAsync("getVehicleIdsByCarTypeManuIdTerm2", New Object() {in0}, Me.getVehicleIdsByCarTypeManuIdTerm2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the framework's completion argument as Object, because the callback type is a
    ''' SendOrPostCallback. That argument is always an InvokeCompletedEventArgs when it comes from
    ''' InvokeAsync.
    ''' </summary>
    Private Sub OngetVehicleIdsByCarTypeManuIdTerm2OperationCompleted(ByVal arg As Object)
        ' Tests the event's backing field so that event args are built only when at least one
        ' handler is attached. With no subscriber, the response is silently discarded.
        If (Not (Me.getVehicleIdsByCarTypeManuIdTerm2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw Results array together with Error, Cancelled and UserState. On
            ' failure or cancellation Error or Cancelled is set, and handlers should check those
            ' before reading the result.
            RaiseEvent getVehicleIdsByCarTypeManuIdTerm2Completed(Me, New getVehicleIdsByCarTypeManuIdTerm2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same RPC/encoded binding and namespaces as every other operation here. Only the operation
    ''' name and element names differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByCarTypeManuIdModelIdCriteria2(ByVal in0 As VehicleIdsByCarTypeManuIdModelIdCriteria2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByCarTypeManuIdModelIdCriteria2Return")> VehicleIdsByCarTypeManuIdModelIdCriteria2Response
        ' The operation name string must match the remote operation exactly, because Invoke uses
        ' it both to build the request and to find this method's serialization metadata.
        Dim results() As Object = Me.Invoke("getVehicleIdsByCarTypeManuIdModelIdCriteria2", New Object() {in0})
        Return CType(results(0),VehicleIdsByCarTypeManuIdModelIdCriteria2Response)
    End Function
    
    Public Overloads Sub getVehicleIdsByCarTypeManuIdModelIdCriteria2Async(ByVal in0 As VehicleIdsByCarTypeManuIdModelIdCriteria2Request)
        Me.getVehicleIdsByCarTypeManuIdModelIdCriteria2Async(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-delegate pattern as the other operations, but with a separate cached field, so
    ''' each operation's completions route only to its own event.
    ''' </summary>
    Public Overloads Sub getVehicleIdsByCarTypeManuIdModelIdCriteria2Async(ByVal in0 As VehicleIdsByCarTypeManuIdModelIdCriteria2Request, ByVal userState As Object)
        If (Me.getVehicleIdsByCarTypeManuIdModelIdCriteria2OperationCompleted Is Nothing) Then
            Me.getVehicleIdsByCarTypeManuIdModelIdCriteria2OperationCompleted = AddressOf Me.OngetVehicleIdsByCarTypeManuIdModelIdCriteria2OperationCompleted
        End If
        Me.InvokeAsync("getVehicleIdsByCarTypeManuIdModelIdCriteria2", New Object() {in0}, Me.getVehicleIdsByCarTypeManuIdModelIdCriteria2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByCarTypeManuIdModelIdCriteria2OperationCompleted(ByVal arg As Object)
        ' Without a subscriber, nothing is raised and the result of this operation is lost.
        If (Not (Me.getVehicleIdsByCarTypeManuIdModelIdCriteria2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleIdsByCarTypeManuIdModelIdCriteria2Completed(Me, New getVehicleIdsByCarTypeManuIdModelIdCriteria2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Criteria3 variant has its own request and response types, which are not interchangeable
    ''' with the Criteria2 ones above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByCarTypeManuIdModelIdCriteria3(ByVal in0 As VehicleIdsByCarTypeManuIdModelIdCriteria3Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByCarTypeManuIdModelIdCriteria3Return")> VehicleIdsByCarTypeManuIdModelIdCriteria3Response
        ' Synchronous counterpart of the async overloads below; it shares no state with them.
        Dim results() As Object = Me.Invoke("getVehicleIdsByCarTypeManuIdModelIdCriteria3", New Object() {in0})
        Return CType(results(0),VehicleIdsByCarTypeManuIdModelIdCriteria3Response)
    End Function
    
    Public Overloads Sub getVehicleIdsByCarTypeManuIdModelIdCriteria3Async(ByVal in0 As VehicleIdsByCarTypeManuIdModelIdCriteria3Request)
        Me.getVehicleIdsByCarTypeManuIdModelIdCriteria3Async(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' Two overlapping calls of this operation share the same cached delegate, and only userState
    ''' distinguishes their completions.
    ''' </summary>
    Public Overloads Sub getVehicleIdsByCarTypeManuIdModelIdCriteria3Async(ByVal in0 As VehicleIdsByCarTypeManuIdModelIdCriteria3Request, ByVal userState As Object)
        If (Me.getVehicleIdsByCarTypeManuIdModelIdCriteria3OperationCompleted Is Nothing) Then
            Me.getVehicleIdsByCarTypeManuIdModelIdCriteria3OperationCompleted = AddressOf Me.OngetVehicleIdsByCarTypeManuIdModelIdCriteria3OperationCompleted
        End If
        Me.InvokeAsync("getVehicleIdsByCarTypeManuIdModelIdCriteria3", New Object() {in0}, Me.getVehicleIdsByCarTypeManuIdModelIdCriteria3OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByCarTypeManuIdModelIdCriteria3OperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleIdsByCarTypeManuIdModelIdCriteria3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleIdsByCarTypeManuIdModelIdCriteria3Completed(Me, New getVehicleIdsByCarTypeManuIdModelIdCriteria3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Return values are bound to the element named by SoapElementAttribute on the return type, so
    ''' renaming that element breaks deserialization.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleSimplifiedSelection2(ByVal in0 As VehicleSimplifiedSelection2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleSimplifiedSelection2Return")> VehicleSimplifiedSelection2Response
        Dim results() As Object = Me.Invoke("getVehicleSimplifiedSelection2", New Object() {in0})
        Return CType(results(0),VehicleSimplifiedSelection2Response)
    End Function
    
    Public Overloads Sub getVehicleSimplifiedSelection2Async(ByVal in0 As VehicleSimplifiedSelection2Request)
        Me.getVehicleSimplifiedSelection2Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleSimplifiedSelection2Async(ByVal in0 As VehicleSimplifiedSelection2Request, ByVal userState As Object)
        ' Assignment of the cached delegate is unsynchronized. A race on first use would at worst
        ' create two equivalent delegates pointing at the same handler.
        If (Me.getVehicleSimplifiedSelection2OperationCompleted Is Nothing) Then
            Me.getVehicleSimplifiedSelection2OperationCompleted = AddressOf Me.OngetVehicleSimplifiedSelection2OperationCompleted
        End If
        Me.InvokeAsync("getVehicleSimplifiedSelection2", New Object() {in0}, Me.getVehicleSimplifiedSelection2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleSimplifiedSelection2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleSimplifiedSelection2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleSimplifiedSelection2Completed(Me, New getVehicleSimplifiedSelection2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes VehicleSimplifiedSelection2Request, the same request type as
    ''' getVehicleSimplifiedSelection2, but returns its own VehicleSimplifiedSelection3Response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleSimplifiedSelection3(ByVal in0 As VehicleSimplifiedSelection2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleSimplifiedSelection3Return")> VehicleSimplifiedSelection3Response
        Dim results() As Object = Me.Invoke("getVehicleSimplifiedSelection3", New Object() {in0})
        Return CType(results(0),VehicleSimplifiedSelection3Response)
    End Function
    
    ''' <summary>
    ''' The request type here must match the one accepted by the blocking
    ''' getVehicleSimplifiedSelection3, because both send the same serialized argument.
    ''' </summary>
    Public Overloads Sub getVehicleSimplifiedSelection3Async(ByVal in0 As VehicleSimplifiedSelection2Request)
        Me.getVehicleSimplifiedSelection3Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleSimplifiedSelection3Async(ByVal in0 As VehicleSimplifiedSelection2Request, ByVal userState As Object)
        If (Me.getVehicleSimplifiedSelection3OperationCompleted Is Nothing) Then
            Me.getVehicleSimplifiedSelection3OperationCompleted = AddressOf Me.OngetVehicleSimplifiedSelection3OperationCompleted
        End If
        Me.InvokeAsync("getVehicleSimplifiedSelection3", New Object() {in0}, Me.getVehicleSimplifiedSelection3OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleSimplifiedSelection3OperationCompleted(ByVal arg As Object)
        ' The event args are built from the framework's args, so UserState here is the exact
        ' object passed to the two-argument async overload.
        If (Not (Me.getVehicleSimplifiedSelection3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleSimplifiedSelection3Completed(Me, New getVehicleSimplifiedSelection3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The fourth simplified-selection operation takes VehicleSimplifiedSelectionRequest rather
    ''' than the "2" request type used by the two operations above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleSimplifiedSelection4(ByVal in0 As VehicleSimplifiedSelectionRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleSimplifiedSelection4Return")> VehicleSimplifiedSelection4Response
        Dim results() As Object = Me.Invoke("getVehicleSimplifiedSelection4", New Object() {in0})
        ' The cast targets VehicleSimplifiedSelection4Response, which the service's return element
        ' for this operation must deserialize into.
        Return CType(results(0),VehicleSimplifiedSelection4Response)
    End Function
    
    Public Overloads Sub getVehicleSimplifiedSelection4Async(ByVal in0 As VehicleSimplifiedSelectionRequest)
        Me.getVehicleSimplifiedSelection4Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleSimplifiedSelection4Async(ByVal in0 As VehicleSimplifiedSelectionRequest, ByVal userState As Object)
        If (Me.getVehicleSimplifiedSelection4OperationCompleted Is Nothing) Then
            Me.getVehicleSimplifiedSelection4OperationCompleted = AddressOf Me.OngetVehicleSimplifiedSelection4OperationCompleted
        End If
        Me.InvokeAsync("getVehicleSimplifiedSelection4", New Object() {in0}, Me.getVehicleSimplifiedSelection4OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleSimplifiedSelection4OperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleSimplifiedSelection4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleSimplifiedSelection4Completed(Me, New getVehicleSimplifiedSelection4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up vehicle ids from a request of type VehicleIdsByKTypeNumberRequest and returns
    ''' VehicleIdsByKTypeNumberResponse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByKTypeNumber(ByVal in0 As VehicleIdsByKTypeNumberRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByKTypeNumberReturn")> VehicleIdsByKTypeNumberResponse
        Dim results() As Object = Me.Invoke("getVehicleIdsByKTypeNumber", New Object() {in0})
        Return CType(results(0),VehicleIdsByKTypeNumberResponse)
    End Function
    
    Public Overloads Sub getVehicleIdsByKTypeNumberAsync(ByVal in0 As VehicleIdsByKTypeNumberRequest)
        Me.getVehicleIdsByKTypeNumberAsync(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' The request object is captured in the parameter array at call time. Changing it after this
    ''' call returns may race with its serialization on the worker thread.
    ''' </summary>
    Public Overloads Sub getVehicleIdsByKTypeNumberAsync(ByVal in0 As VehicleIdsByKTypeNumberRequest, ByVal userState As Object)
        If (Me.getVehicleIdsByKTypeNumberOperationCompleted Is Nothing) Then
            Me.getVehicleIdsByKTypeNumberOperationCompleted = AddressOf Me.OngetVehicleIdsByKTypeNumberOperationCompleted
        End If
        Me.InvokeAsync("getVehicleIdsByKTypeNumber", New Object() {in0}, Me.getVehicleIdsByKTypeNumberOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByKTypeNumberOperationCompleted(ByVal arg As Object)
        ' The check and the raise happen on the captured synchronization context, so handlers
        ' attached from that thread see a consistent subscriber list.
        If (Not (Me.getVehicleIdsByKTypeNumberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleIdsByKTypeNumberCompleted(Me, New getVehicleIdsByKTypeNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Motor-based vehicle lookup, bound with the same service namespace as the other operations in
    ''' this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByMotor(ByVal in0 As VehicleIdsByMotorRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByMotorReturn")> VehicleIdsByMotorResponse
        ' A single-element parameter array matches the one in0 part of this RPC operation, and
        ' adding parameters means changing both this array and the method signature.
        Dim results() As Object = Me.Invoke("getVehicleIdsByMotor", New Object() {in0})
        Return CType(results(0),VehicleIdsByMotorResponse)
    End Function
    
    Public Overloads Sub getVehicleIdsByMotorAsync(ByVal in0 As VehicleIdsByMotorRequest)
        Me.getVehicleIdsByMotorAsync(in0, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once. The result is delivered only through getVehicleIdsByMotorCompleted, never
    ''' as a return value.
    ''' </summary>
    Public Overloads Sub getVehicleIdsByMotorAsync(ByVal in0 As VehicleIdsByMotorRequest, ByVal userState As Object)
        If (Me.getVehicleIdsByMotorOperationCompleted Is Nothing) Then
            Me.getVehicleIdsByMotorOperationCompleted = AddressOf Me.OngetVehicleIdsByMotorOperationCompleted
        End If
        Me.InvokeAsync("getVehicleIdsByMotor", New Object() {in0}, Me.getVehicleIdsByMotorOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByMotorOperationCompleted(ByVal arg As Object)
        ' This is the last operation in the class. Like the others, it drops its response when
        ' getVehicleIdsByMotorCompleted has no handlers.
        If (Not (Me.getVehicleIdsByMotorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new event args object is created for each completion, so handlers may keep it
            ' without it being overwritten by later calls.
            RaiseEvent getVehicleIdsByMotorCompleted(Me, New getVehicleIdsByMotorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
