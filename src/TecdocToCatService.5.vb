' Client proxy methods for a SOAP RPC service, built on SoapHttpClientProtocol. Each remote
' operation gets a blocking function and a pair of asynchronous subs, and all of them go through
' the base class's Invoke or InvokeAsync. The blocking function sends the operation name with an
' argument array and casts element 0 of the reply to the declared return type. The async overload
' without state forwards Nothing as userState. The full overload caches a completion delegate in a
' per-operation field, and when the call ends, a private handler wraps the library's
' InvokeCompletedEventArgs in an operation-specific args object and raises the public event.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class TecdocToCatService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getLoad() As <System.Xml.Serialization.SoapElementAttribute("getLoadReturn")> Integer
        ' Invoke serializes the operation into an RPC-encoded request using the namespaces in the
        ' attribute above, then blocks until the reply arrives. New Object(-1) {} has zero
        ' elements because -1 is its upper bound, so the request carries no parameters. A server
        ' fault surfaces as an exception thrown from Invoke.
        Dim results() As Object = Me.Invoke("getLoad", New Object(-1) {})
        ' The return value is element 0 of the result array, matched by the element name
        ' getLoadReturn. If that element is Nothing, VB's CType to Integer yields 0 instead of
        ' throwing.
        Return CType(results(0), Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub getLoadAsync()
        ' Passing Nothing as userState means callers of this overload cannot use the state object
        ' to tell several outstanding getLoad calls apart.
        Me.getLoadAsync(Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getLoadAsync(ByVal userState As Object)
        ' The delegate is created on first use and cached, so every later async call on this
        ' instance reuses the same callback.
        If (Me.getLoadOperationCompleted Is Nothing) Then
            Me.getLoadOperationCompleted = AddressOf Me.OngetLoadOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange ends in success, error or cancellation,
        ' it calls the cached delegate with an InvokeCompletedEventArgs, posted to the
        ' synchronization context captured at call time.
        Me.InvokeAsync("getLoad", New Object(-1) {}, Me.getLoadOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the untyped completion callback to the typed getLoadCompleted event. The parameter
    ''' is Object only because the callback delegate signature requires it.
    ''' </summary>
    Private Sub OngetLoadOperationCompleted(ByVal arg As Object)
        ' getLoadCompletedEvent is the backing field VB generates for the getLoadCompleted event.
        ' It is Nothing when no handler is attached, and then the result and any error are dropped
        ' without notice.
        If (Not (Me.getLoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged, so handlers see the
            ' same userState that was given to getLoadAsync.
            RaiseEvent getLoadCompleted(Me, New getLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getTarget() As <System.Xml.Serialization.SoapElementAttribute("getTargetReturn")> String
        ' This is the same zero-argument call shape as getLoad, but with a different operation
        ' name and reply element.
        Dim results() As Object = Me.Invoke("getTarget", New Object(-1) {})
        ' A String result needs no unboxing, so a missing value comes back as Nothing rather than
        ' a default.
        Return CType(results(0), String)
    End Function

    '''<remarks/>
    Public Overloads Sub getTargetAsync()
        ' Forwards to the full overload with no state object.
        Me.getTargetAsync(Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getTargetAsync(ByVal userState As Object)
        ' The delegate is cached separately from getLoad's, so the two operations complete through
        ' different handlers.
        If (Me.getTargetOperationCompleted Is Nothing) Then
            Me.getTargetOperationCompleted = AddressOf Me.OngetTargetOperationCompleted
        End If
        ' The operation name passed here must match the one used by getTarget, because the service
        ' routes on it.
        Me.InvokeAsync("getTarget", New Object(-1) {}, Me.getTargetOperationCompleted, userState)
    End Sub

    Private Sub OngetTargetOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the completion is discarded.
        If (Not (Me.getTargetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw Results array in getTargetCompletedEventArgs.
            RaiseEvent getTargetCompleted(Me, New getTargetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getLanguages(ByVal in0 As LanguagesRequest) As <System.Xml.Serialization.SoapElementAttribute("getLanguagesReturn")> LanguagesResponse
        ' The argument array has one element, so in0 becomes the operation's only RPC parameter.
        Dim results() As Object = Me.Invoke("getLanguages", New Object() {in0})
        ' If the reply deserializes to a different type, CType throws InvalidCastException here.
        Return CType(results(0), LanguagesResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getLanguagesAsync(ByVal in0 As LanguagesRequest)
        ' Convenience overload; the state object seen in the completion event will be Nothing.
        Me.getLanguagesAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getLanguagesAsync(ByVal in0 As LanguagesRequest, ByVal userState As Object)
        ' The lazy initialization is not synchronized, so two threads starting the first call
        ' together may each assign a delegate. Both delegates point to the same handler, so the
        ' result is the same either way.
        If (Me.getLanguagesOperationCompleted Is Nothing) Then
            Me.getLanguagesOperationCompleted = AddressOf Me.OngetLanguagesOperationCompleted
        End If
        ' in0 is captured in the argument array now. If in0 is mutated before the request is
        ' serialized, the changed values may be sent.
        Me.InvokeAsync("getLanguages", New Object() {in0}, Me.getLanguagesOperationCompleted, userState)
    End Sub

    Private Sub OngetLanguagesOperationCompleted(ByVal arg As Object)
        ' Same guard as the other handlers: a getLanguagesCompleted event with no subscribers
        ' means the completion is discarded.
        If (Not (Me.getLanguagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the thread InvokeAsync posted to, so UI handlers can touch
            ' controls when the call was started from the UI thread.
            RaiseEvent getLanguagesCompleted(Me, New getLanguagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getCountries(ByVal in0 As CountriesRequest) As <System.Xml.Serialization.SoapElementAttribute("getCountriesReturn")> CountriesResponse
        ' Same single-parameter pattern; CountriesRequest is serialized as the only argument of
        ' getCountries.
        Dim results() As Object = Me.Invoke("getCountries", New Object() {in0})
        Return CType(results(0), CountriesResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getCountriesAsync(ByVal in0 As CountriesRequest)
        ' Delegates to the two-argument overload with a Nothing state.
        Me.getCountriesAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getCountriesAsync(ByVal in0 As CountriesRequest, ByVal userState As Object)
        ' Caches OngetCountriesOperationCompleted on first use.
        If (Me.getCountriesOperationCompleted Is Nothing) Then
            Me.getCountriesOperationCompleted = AddressOf Me.OngetCountriesOperationCompleted
        End If
        ' Completion flows to OngetCountriesOperationCompleted below.
        Me.InvokeAsync("getCountries", New Object() {in0}, Me.getCountriesOperationCompleted, userState)
    End Sub

    Private Sub OngetCountriesOperationCompleted(ByVal arg As Object)
        ' Raises nothing unless getCountriesCompleted has a subscriber.
        If (Not (Me.getCountriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getCountriesCompleted(Me, New getCountriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getCountryGroups(ByVal in0 As CountryGroupsRequest) As <System.Xml.Serialization.SoapElementAttribute("getCountryGroupsReturn")> CountryGroupsResponse
        ' Request and response types are specific to getCountryGroups; the reply element name is
        ' getCountryGroupsReturn.
        Dim results() As Object = Me.Invoke("getCountryGroups", New Object() {in0})
        Return CType(results(0), CountryGroupsResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getCountryGroupsAsync(ByVal in0 As CountryGroupsRequest)
        ' No user state is supplied.
        Me.getCountryGroupsAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getCountryGroupsAsync(ByVal in0 As CountryGroupsRequest, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.getCountryGroupsOperationCompleted Is Nothing) Then
            Me.getCountryGroupsOperationCompleted = AddressOf Me.OngetCountryGroupsOperationCompleted
        End If
        ' Starts the call and returns immediately.
        Me.InvokeAsync("getCountryGroups", New Object() {in0}, Me.getCountryGroupsOperationCompleted, userState)
    End Sub

    Private Sub OngetCountryGroupsOperationCompleted(ByVal arg As Object)
        ' The handler body runs only when getCountryGroupsCompleted has a subscriber.
        If (Not (Me.getCountryGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getCountryGroupsCompleted(Me, New getCountryGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getKeyValuesForTraderMode(ByVal in0 As KeyValuesForTraderModeRequest) As <System.Xml.Serialization.SoapElementAttribute("getKeyValuesForTraderModeReturn")> KeyValuesForTraderModeResponse
        ' Sends KeyValuesForTraderModeRequest as the single parameter and blocks for the reply.
        Dim results() As Object = Me.Invoke("getKeyValuesForTraderMode", New Object() {in0})
        Return CType(results(0), KeyValuesForTraderModeResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getKeyValuesForTraderModeAsync(ByVal in0 As KeyValuesForTraderModeRequest)
        Me.getKeyValuesForTraderModeAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getKeyValuesForTraderModeAsync(ByVal in0 As KeyValuesForTraderModeRequest, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.getKeyValuesForTraderModeOperationCompleted Is Nothing) Then
            Me.getKeyValuesForTraderModeOperationCompleted = AddressOf Me.OngetKeyValuesForTraderModeOperationCompleted
        End If
        ' The result arrives later through getKeyValuesForTraderModeCompleted, not as a return
        ' value.
        Me.InvokeAsync("getKeyValuesForTraderMode", New Object() {in0}, Me.getKeyValuesForTraderModeOperationCompleted, userState)
    End Sub

    Private Sub OngetKeyValuesForTraderModeOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply and any error are discarded.
        If (Not (Me.getKeyValuesForTraderModeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getKeyValuesForTraderModeCompleted(Me, New getKeyValuesForTraderModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getCriteria2(ByVal in0 As CriteriaRequest) As <System.Xml.Serialization.SoapElementAttribute("getCriteria2Return")> Criteria2Response
        ' The request type is CriteriaRequest while the reply is cast to Criteria2Response, so the
        ' names of the two types do not pair up as in the other operations.
        Dim results() As Object = Me.Invoke("getCriteria2", New Object() {in0})
        Return CType(results(0), Criteria2Response)
    End Function

    '''<remarks/>
    Public Overloads Sub getCriteria2Async(ByVal in0 As CriteriaRequest)
        ' Delegates with a Nothing state.
        Me.getCriteria2Async(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getCriteria2Async(ByVal in0 As CriteriaRequest, ByVal userState As Object)
        If (Me.getCriteria2OperationCompleted Is Nothing) Then
            Me.getCriteria2OperationCompleted = AddressOf Me.OngetCriteria2OperationCompleted
        End If
        ' The operation name getCriteria2 must match the one in the synchronous call.
        Me.InvokeAsync("getCriteria2", New Object() {in0}, Me.getCriteria2OperationCompleted, userState)
    End Sub

    Private Sub OngetCriteria2OperationCompleted(ByVal arg As Object)
        If (Not (Me.getCriteria2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw result in getCriteria2CompletedEventArgs for handlers.
            RaiseEvent getCriteria2Completed(Me, New getCriteria2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getBrandsForAssortment(ByVal in0 As BrandsForAssortmentRequest) As <System.Xml.Serialization.SoapElementAttribute("getBrandsForAssortmentReturn")> BrandsForAssortmentResponse
        ' Same one-argument RPC call; the reply element is getBrandsForAssortmentReturn.
        Dim results() As Object = Me.Invoke("getBrandsForAssortment", New Object() {in0})
        Return CType(results(0), BrandsForAssortmentResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getBrandsForAssortmentAsync(ByVal in0 As BrandsForAssortmentRequest)
        ' No user state is supplied.
        Me.getBrandsForAssortmentAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getBrandsForAssortmentAsync(ByVal in0 As BrandsForAssortmentRequest, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.getBrandsForAssortmentOperationCompleted Is Nothing) Then
            Me.getBrandsForAssortmentOperationCompleted = AddressOf Me.OngetBrandsForAssortmentOperationCompleted
        End If
        ' Completion is routed to OngetBrandsForAssortmentOperationCompleted.
        Me.InvokeAsync("getBrandsForAssortment", New Object() {in0}, Me.getBrandsForAssortmentOperationCompleted, userState)
    End Sub

    Private Sub OngetBrandsForAssortmentOperationCompleted(ByVal arg As Object)
        ' The handler runs only with a subscriber attached.
        If (Not (Me.getBrandsForAssortmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent getBrandsForAssortmentCompleted(Me, New getBrandsForAssortmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")> _
    Public Function getManufacturerInfosById(ByVal in0 As ManufacturerInfosByIdRequest) As <System.Xml.Serialization.SoapElementAttribute("getManufacturerInfosByIdReturn")> ManufacturerInfosByIdResponse
        ' Sends ManufacturerInfosByIdRequest as the only parameter and blocks until the reply or a
        ' fault exception.
        Dim results() As Object = Me.Invoke("getManufacturerInfosById", New Object() {in0})
        ' An InvalidCastException is thrown here if element 0 is not a
        ' ManufacturerInfosByIdResponse.
        Return CType(results(0), ManufacturerInfosByIdResponse)
    End Function

    '''<remarks/>
    Public Overloads Sub getManufacturerInfosByIdAsync(ByVal in0 As ManufacturerInfosByIdRequest)
        ' Forwards with Nothing as the state object.
        Me.getManufacturerInfosByIdAsync(in0, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub getManufacturerInfosByIdAsync(ByVal in0 As ManufacturerInfosByIdRequest, ByVal userState As Object)
        ' Caches OngetManufacturerInfosByIdOperationCompleted on the first asynchronous call.
        If (Me.getManufacturerInfosByIdOperationCompleted Is Nothing) Then
            Me.getManufacturerInfosByIdOperationCompleted = AddressOf Me.OngetManufacturerInfosByIdOperationCompleted
        End If
        ' Returns immediately; the result is delivered through the cached delegate when the
        ' exchange ends.
        Me.InvokeAsync("getManufacturerInfosById", New Object() {in0}, Me.getManufacturerInfosByIdOperationCompleted, userState)
    End Sub

End Class
