' Calls the remote TecdocToCat SOAP service for vehicle lookups, either blocking or event-based.
' Each operation has three parts. A synchronous function hands its single request object to the
' inherited Invoke and casts the first result. An Async pair follows, where the one-argument form
' forwards with a Nothing state. Last is a private completion handler. The two-argument Async form
' builds the completion delegate on first use, keeps it in a per-operation field and passes it to
' InvokeAsync; when the call ends, the base class calls the handler, which wraps the outcome in
' typed event args and raises the matching Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' RPC-style binding: the empty first argument sends an empty SOAPAction, and the request and
    ''' response wrappers are both qualified with the service namespace, so editing either namespace
    ''' changes the XML put on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByMotor2(ByVal in0 As VehicleIdsByMotor2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByMotor2Return")> VehicleIdsByMotor2Response
        ' Invoke finds this method's SOAP metadata by the name string, so the string must equal
        ' the function name exactly. It serializes in0 as the only parameter, posts it to the
        ' proxy's Url and blocks until the reply, raising a SoapException if the service returns a
        ' fault.
        Dim results() As Object = Me.Invoke("getVehicleIdsByMotor2", New Object() {in0})
        ' The reply's return value sits at index 0, read from the element named
        ' getVehicleIdsByMotor2Return by the SoapElementAttribute on the return type.
        Return CType(results(0),VehicleIdsByMotor2Response)
    End Function
    
    Public Overloads Sub getVehicleIdsByMotor2Async(ByVal in0 As VehicleIdsByMotor2Request)
        ' Forwards with no user state, so handlers of the Completed event see Nothing as
        ' UserState.
        Me.getVehicleIdsByMotor2Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleIdsByMotor2Async(ByVal in0 As VehicleIdsByMotor2Request, ByVal userState As Object)
        ' The callback delegate is built once per proxy instance and reused for every later async
        ' call of this operation.
        If (Me.getVehicleIdsByMotor2OperationCompleted Is Nothing) Then
            Me.getVehicleIdsByMotor2OperationCompleted = AddressOf Me.OngetVehicleIdsByMotor2OperationCompleted
        End If
        ' InvokeAsync returns at once and later calls the stored delegate with an
        ' InvokeCompletedEventArgs. A non-null userState that an unfinished call still uses is
        ' rejected with an exception, so overlapping calls need distinct state objects.
        Me.InvokeAsync("getVehicleIdsByMotor2", New Object() {in0}, Me.getVehicleIdsByMotor2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByMotor2OperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is attached; in that case
        ' the outcome, including any error, is dropped without notice.
        If (Not (Me.getVehicleIdsByMotor2CompletedEvent) Is Nothing) Then
            ' The narrowing cast matches the InvokeCompletedEventArgs that the base class passes
            ' to completion callbacks.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState go unchanged into the operation's own args
            ' type, giving handlers a typed view of the same outcome.
            RaiseEvent getVehicleIdsByMotor2Completed(Me, New getVehicleIdsByMotor2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same RPC binding and namespaces as the motor lookup; only the operation name and the request
    ''' and response types differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByMark(ByVal in0 As VehicleIdsByMarkRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByMarkReturn")> VehicleIdsByMarkResponse
        ' As with every operation here, this string and the one given to InvokeAsync below must
        ' stay equal to the function name.
        Dim results() As Object = Me.Invoke("getVehicleIdsByMark", New Object() {in0})
        ' CType returns Nothing for a Nothing slot and throws InvalidCastException if the slot
        ' holds an object of another type.
        Return CType(results(0),VehicleIdsByMarkResponse)
    End Function
    
    Public Overloads Sub getVehicleIdsByMarkAsync(ByVal in0 As VehicleIdsByMarkRequest)
        Me.getVehicleIdsByMarkAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleIdsByMarkAsync(ByVal in0 As VehicleIdsByMarkRequest, ByVal userState As Object)
        ' The check leaves an existing delegate in place, so the handler is wired only once
        ' whatever the number of calls.
        If (Me.getVehicleIdsByMarkOperationCompleted Is Nothing) Then
            Me.getVehicleIdsByMarkOperationCompleted = AddressOf Me.OngetVehicleIdsByMarkOperationCompleted
        End If
        Me.InvokeAsync("getVehicleIdsByMark", New Object() {in0}, Me.getVehicleIdsByMarkOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByMarkOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, an async call of this operation has no visible effect on the
        ' caller's side.
        If (Not (Me.getVehicleIdsByMarkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleIdsByMarkCompleted(Me, New getVehicleIdsByMarkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByVendorId(ByVal in0 As VehicleIdsByVendorIdRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByVendorIdReturn")> VehicleIdsByVendorIdResponse
        ' Blocks the calling thread for the whole round trip; the Async overloads below avoid that
        ' for UI or server threads.
        Dim results() As Object = Me.Invoke("getVehicleIdsByVendorId", New Object() {in0})
        Return CType(results(0),VehicleIdsByVendorIdResponse)
    End Function
    
    Public Overloads Sub getVehicleIdsByVendorIdAsync(ByVal in0 As VehicleIdsByVendorIdRequest)
        Me.getVehicleIdsByVendorIdAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleIdsByVendorIdAsync(ByVal in0 As VehicleIdsByVendorIdRequest, ByVal userState As Object)
        ' The field is separate from the other operations' fields, so each operation completes
        ' through its own handler.
        If (Me.getVehicleIdsByVendorIdOperationCompleted Is Nothing) Then
            Me.getVehicleIdsByVendorIdOperationCompleted = AddressOf Me.OngetVehicleIdsByVendorIdOperationCompleted
        End If
        Me.InvokeAsync("getVehicleIdsByVendorId", New Object() {in0}, Me.getVehicleIdsByVendorIdOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByVendorIdOperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleIdsByVendorIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error and Cancelled in the args before relying on the result.
            RaiseEvent getVehicleIdsByVendorIdCompleted(Me, New getVehicleIdsByVendorIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByVendorId2(ByVal in0 As VehicleIdsByVendorId2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByVendorId2Return")> VehicleIdsByVendorId2Response
        ' The 2 variant has its own request and response types, so its payload differs from
        ' getVehicleIdsByVendorId.
        Dim results() As Object = Me.Invoke("getVehicleIdsByVendorId2", New Object() {in0})
        Return CType(results(0),VehicleIdsByVendorId2Response)
    End Function
    
    Public Overloads Sub getVehicleIdsByVendorId2Async(ByVal in0 As VehicleIdsByVendorId2Request)
        Me.getVehicleIdsByVendorId2Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleIdsByVendorId2Async(ByVal in0 As VehicleIdsByVendorId2Request, ByVal userState As Object)
        ' Same lazy delegate setup as the other operations; the field stays set for the life of
        ' the proxy.
        If (Me.getVehicleIdsByVendorId2OperationCompleted Is Nothing) Then
            Me.getVehicleIdsByVendorId2OperationCompleted = AddressOf Me.OngetVehicleIdsByVendorId2OperationCompleted
        End If
        Me.InvokeAsync("getVehicleIdsByVendorId2", New Object() {in0}, Me.getVehicleIdsByVendorId2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByVendorId2OperationCompleted(ByVal arg As Object)
        ' Raised on whatever thread or context the base class uses for completion callbacks, not
        ' necessarily the thread that started the call.
        If (Not (Me.getVehicleIdsByVendorId2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleIdsByVendorId2Completed(Me, New getVehicleIdsByVendorId2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation and its response carry the suffix 3, but the parameter type is
    ''' VehicleIdsByKeyNumberPlates2Request; the serializer writes whatever that type holds.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleIdsByKeyNumberPlates3(ByVal in0 As VehicleIdsByKeyNumberPlates2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleIdsByKeyNumberPlates3Return")> VehicleIdsByKeyNumberPlates3Response
        ' The name string here is getVehicleIdsByKeyNumberPlates3, so renaming the function
        ' without this string breaks the lookup of its metadata.
        Dim results() As Object = Me.Invoke("getVehicleIdsByKeyNumberPlates3", New Object() {in0})
        Return CType(results(0),VehicleIdsByKeyNumberPlates3Response)
    End Function
    
    Public Overloads Sub getVehicleIdsByKeyNumberPlates3Async(ByVal in0 As VehicleIdsByKeyNumberPlates2Request)
        Me.getVehicleIdsByKeyNumberPlates3Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleIdsByKeyNumberPlates3Async(ByVal in0 As VehicleIdsByKeyNumberPlates2Request, ByVal userState As Object)
        ' Lazily creates the callback that the completion step relies on.
        If (Me.getVehicleIdsByKeyNumberPlates3OperationCompleted Is Nothing) Then
            Me.getVehicleIdsByKeyNumberPlates3OperationCompleted = AddressOf Me.OngetVehicleIdsByKeyNumberPlates3OperationCompleted
        End If
        Me.InvokeAsync("getVehicleIdsByKeyNumberPlates3", New Object() {in0}, Me.getVehicleIdsByKeyNumberPlates3OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleIdsByKeyNumberPlates3OperationCompleted(ByVal arg As Object)
        ' No attached handler means the completion is ignored.
        If (Not (Me.getVehicleIdsByKeyNumberPlates3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleIdsByKeyNumberPlates3Completed(Me, New getVehicleIdsByKeyNumberPlates3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleByIds(ByVal in0 As VehicleByIdsRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleByIdsReturn")> VehicleByIdsResponse
        ' Sends the id request and returns the vehicle data deserialized into
        ' VehicleByIdsResponse.
        Dim results() As Object = Me.Invoke("getVehicleByIds", New Object() {in0})
        Return CType(results(0),VehicleByIdsResponse)
    End Function
    
    Public Overloads Sub getVehicleByIdsAsync(ByVal in0 As VehicleByIdsRequest)
        Me.getVehicleByIdsAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleByIdsAsync(ByVal in0 As VehicleByIdsRequest, ByVal userState As Object)
        ' Shares the lazy delegate pattern; only this operation's field is touched.
        If (Me.getVehicleByIdsOperationCompleted Is Nothing) Then
            Me.getVehicleByIdsOperationCompleted = AddressOf Me.OngetVehicleByIdsOperationCompleted
        End If
        Me.InvokeAsync("getVehicleByIds", New Object() {in0}, Me.getVehicleByIdsOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleByIdsOperationCompleted(ByVal arg As Object)
        ' Completion is routed only to getVehicleByIdsCompleted, never to the StringList event,
        ' even though both return the same response type.
        If (Not (Me.getVehicleByIdsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleByIdsCompleted(Me, New getVehicleByIdsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleByIdsStringList(ByVal in0 As VehicleByIdsStringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleByIdsStringListReturn")> VehicleByIdsResponse
        ' Returns the same VehicleByIdsResponse as getVehicleByIds, so results of both request
        ' forms can be handled by one code path.
        Dim results() As Object = Me.Invoke("getVehicleByIdsStringList", New Object() {in0})
        Return CType(results(0),VehicleByIdsResponse)
    End Function
    
    Public Overloads Sub getVehicleByIdsStringListAsync(ByVal in0 As VehicleByIdsStringListRequest)
        Me.getVehicleByIdsStringListAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleByIdsStringListAsync(ByVal in0 As VehicleByIdsStringListRequest, ByVal userState As Object)
        ' Separate delegate field from getVehicleByIds, so the two operations never share a
        ' completion handler.
        If (Me.getVehicleByIdsStringListOperationCompleted Is Nothing) Then
            Me.getVehicleByIdsStringListOperationCompleted = AddressOf Me.OngetVehicleByIdsStringListOperationCompleted
        End If
        Me.InvokeAsync("getVehicleByIdsStringList", New Object() {in0}, Me.getVehicleByIdsStringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleByIdsStringListOperationCompleted(ByVal arg As Object)
        ' Subscribers of getVehicleByIdsCompleted are not notified by this operation; it raises
        ' its own event.
        If (Not (Me.getVehicleByIdsStringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleByIdsStringListCompleted(Me, New getVehicleByIdsStringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleByIds2(ByVal in0 As VehicleByIds2Request) As <System.Xml.Serialization.SoapElementAttribute("getVehicleByIds2Return")> VehicleByIds2Response
        ' Returns VehicleByIds2Response, a different type from the first getVehicleByIds
        ' operation.
        Dim results() As Object = Me.Invoke("getVehicleByIds2", New Object() {in0})
        Return CType(results(0),VehicleByIds2Response)
    End Function
    
    Public Overloads Sub getVehicleByIds2Async(ByVal in0 As VehicleByIds2Request)
        Me.getVehicleByIds2Async(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleByIds2Async(ByVal in0 As VehicleByIds2Request, ByVal userState As Object)
        ' The delegate is stored once and reused by every later call.
        If (Me.getVehicleByIds2OperationCompleted Is Nothing) Then
            Me.getVehicleByIds2OperationCompleted = AddressOf Me.OngetVehicleByIds2OperationCompleted
        End If
        Me.InvokeAsync("getVehicleByIds2", New Object() {in0}, Me.getVehicleByIds2OperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleByIds2OperationCompleted(ByVal arg As Object)
        ' Skips wrapping the outcome when no handler is attached.
        If (Not (Me.getVehicleByIds2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getVehicleByIds2Completed(Me, New getVehicleByIds2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>  _
    Public Function getVehicleByIds2StringList(ByVal in0 As VehicleByIds2StringListRequest) As <System.Xml.Serialization.SoapElementAttribute("getVehicleByIds2StringListReturn")> VehicleByIds2Response
        ' Shares VehicleByIds2Response with getVehicleByIds2, letting callers treat both request
        ' forms alike.
        Dim results() As Object = Me.Invoke("getVehicleByIds2StringList", New Object() {in0})
        Return CType(results(0),VehicleByIds2Response)
    End Function
    
    Public Overloads Sub getVehicleByIds2StringListAsync(ByVal in0 As VehicleByIds2StringListRequest)
        Me.getVehicleByIds2StringListAsync(in0, Nothing)
    End Sub
    
    Public Overloads Sub getVehicleByIds2StringListAsync(ByVal in0 As VehicleByIds2StringListRequest, ByVal userState As Object)
        ' Lazily wires the completion handler for this last operation.
        If (Me.getVehicleByIds2StringListOperationCompleted Is Nothing) Then
            Me.getVehicleByIds2StringListOperationCompleted = AddressOf Me.OngetVehicleByIds2StringListOperationCompleted
        End If
        Me.InvokeAsync("getVehicleByIds2StringList", New Object() {in0}, Me.getVehicleByIds2StringListOperationCompleted, userState)
    End Sub
    
    Private Sub OngetVehicleByIds2StringListOperationCompleted(ByVal arg As Object)
        If (Not (Me.getVehicleByIds2StringListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the StringList-specific event; subscribers to getVehicleByIds2Completed do
            ' not receive this completion.
            RaiseEvent getVehicleByIds2StringListCompleted(Me, New getVehicleByIds2StringListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
