' One test for each job of ../shared/jobs.md, each through TecdocToCatService against the stand-in.
<Collection("stand-in")>
Public Class JobTests
    Private ReadOnly fixture As StandInFixture

    Public Sub New(ByVal fixture As StandInFixture)
        Me.fixture = fixture
    End Sub

    <Fact>
    Public Sub Job01_ServiceStatus()
        Dim service As TecdocToCatService = fixture.NewService()
        ' The second call must return one more than the first. xUnit runs tests of one collection
        ' one at a time, so no other call can come in between.
        Dim first As Integer = service.getLoad()
        Assert.Equal(first + 1, service.getLoad())
        ' The target is the url with the trailing slash that the fixture gives the server.
        Assert.Equal(fixture.Url & "/", service.getTarget())
        Dim version As VersionInfoResponse = service.getPegasusVersionInfo(New VersionInfoRequest With {.provider = 7})
        Assert.Equal(200, version.status)
        Assert.Equal("date 1", version.date)
    End Sub

    <Fact>
    Public Sub Job02_RegisterDynamicAddress()
        ' Only status and the echoed validityHours are checked.
        Dim response As DynamicAddressResponse = fixture.NewService().addDynamicAddress(New DynamicAddressRequest With {.address = "workshop.example", .provider = 7, .validityHours = 24})
        Assert.Equal(200, response.status)
        Assert.Equal(24, response.validityHours)
    End Sub

    <Theory>
    <InlineData("getLanguages")> <InlineData("getCountries")> <InlineData("getCountryGroups")> <InlineData("getKeyValuesForTraderMode")>
    <InlineData("getCriteria2")> <InlineData("getBrandsForAssortment")>
    Public Sub Job03_ReferenceLists(ByVal operation As String)
        ' Every InlineData name must be a service method taking one request; AssertRoundTrip
        ' builds, sends and checks it.
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getManufacturerInfosById")> <InlineData("getManufacturerInfosById2")>
    Public Sub Job04_ManufacturerAddressData(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getVehicleManufacturers2")> <InlineData("getVehicleManufacturers3")> <InlineData("getVehicleModels2")> <InlineData("getVehicleModels3")>
    Public Sub Job05_VehicleManufacturersAndModels(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getAxisConfigurations")> <InlineData("getConstructionTypes")> <InlineData("getFuelTypes")>
    Public Sub Job06_VehicleAttributeLists(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getVehicleIdsByCarTypeManuIdTerm")> <InlineData("getVehicleIdsByCarTypeManuIdTerm2")>
    <InlineData("getVehicleIdsByCarTypeManuIdModelIdCriteria2")> <InlineData("getVehicleIdsByCarTypeManuIdModelIdCriteria3")>
    <InlineData("getVehicleSimplifiedSelection2")> <InlineData("getVehicleSimplifiedSelection3")> <InlineData("getVehicleSimplifiedSelection4")>
    <InlineData("getVehicleIdsByKTypeNumber")> <InlineData("getVehicleIdsByMotor")> <InlineData("getVehicleIdsByMotor2")>
    <InlineData("getVehicleIdsByMark")> <InlineData("getVehicleIdsByVendorId")> <InlineData("getVehicleIdsByVendorId2")>
    <InlineData("getVehicleIdsByKeyNumberPlates3")>
    Public Sub Job07_FindVehicleIds(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getVehicleByIds")> <InlineData("getVehicleByIdsStringList")> <InlineData("getVehicleByIds2")>
    <InlineData("getVehicleByIds2StringList")> <InlineData("getVehicleByIds2Single")>
    Public Sub Job08_VehicleDetailsByIds(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getAxlesManufacturers2")> <InlineData("getAxleModels")> <InlineData("getAxleBrakeSizes")> <InlineData("getAxleStyles")>
    <InlineData("getAxleTypes")> <InlineData("getAxleIdByTypeManCriteria2")> <InlineData("getAxleIdByTypeManCriteria3")>
    <InlineData("getAxleKeyNumbers")> <InlineData("getAxleIdByKeyNumber")>
    Public Sub Job09_AxleListsAndSearch(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getAxleByIds")> <InlineData("getAxleByIdsStringList")> <InlineData("getAxleByIds2")>
    <InlineData("getAxleByIds2StringList")> <InlineData("getAxleByIds2Single")>
    Public Sub Job10_AxleDetailsByIds(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    ' An axle record as the service sends it, with the plain wheelbases flag element, reads True.
    <Fact>
    Public Sub Job10_AxleRecordReadsTheWheelbasesFlag()
        ' Binding to port 0 gets a free port, which is released at once so HttpListener can claim
        ' it.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        ' HttpListener prefixes must end in "/", and the service posts to this same url.
        Dim url As String = "http://localhost:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/TecdocToCat/"
        probe.Stop()
        Dim listener As New HttpListener()
        listener.Prefixes.Add(url)
        listener.Start()
        Try
            ' Answers exactly one request with a fixed, hand-written RPC/encoded envelope whose
            ' only record carries axleId 11 and a plain boolean wheelbases element.
            Tasks.Task.Run(
                Sub()
                    Dim context As HttpListenerContext = listener.GetContext()
                    Dim answer As Byte() = Text.Encoding.UTF8.GetBytes(
                        "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:soapenc=""http://schemas.xmlsoap.org/soap/encoding/"">" &
                        "<soap:Body soap:encodingStyle=""http://schemas.xmlsoap.org/soap/encoding/""><ns1:getAxleByIds2Response xmlns:ns1=""http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat"">" &
                        "<getAxleByIds2Return xsi:type=""ns2:AxleByIds2Response"" xmlns:ns2=""http://axlesselection.datatype.tocinterface.cat.tecdoc.net""><status xsi:type=""xsd:int"">200</status>" &
                        "<data xsi:type=""ns2:AxleByIds2RecordSeq""><array soapenc:arrayType=""ns2:AxleByIds2Record[1]"" xsi:type=""soapenc:Array"">" &
                        "<item xsi:type=""ns2:AxleByIds2Record""><axleId xsi:type=""xsd:long"">11</axleId><wheelbases xsi:type=""xsd:boolean"">true</wheelbases></item>" &
                        "</array></data></getAxleByIds2Return></ns1:getAxleByIds2Response></soap:Body></soap:Envelope>")
                    context.Response.ContentType = "text/xml; charset=utf-8"
                    context.Response.OutputStream.Write(answer, 0, answer.Length)
                    context.Response.Close()
                End Sub)
            Dim service As New TecdocToCatService() With {.Url = url}
            ' The request's wheelbases value does not shape the fixed answer, so only the reading
            ' of the answer is tested.
            Dim record As AxleByIds2Record = service.getAxleByIds2(New AxleByIds2Request With {.wheelbases = True}).data.array(0)
            Assert.Equal(11L, record.axleId)
            ' The value read from the wheelbases element is checked through _wheelbases.
            Assert.True(record._wheelbases)
        Finally
            ' Closing in Finally releases the port even when an assertion fails.
            listener.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("getMotorManufacturers2")> <InlineData("getMotorIdsByManuIdCriteria")> <InlineData("getMotorIdsByManuIdCriteria2")>
    <InlineData("getMotorsByCarTypeManuIdTerm")> <InlineData("getMotorsByCarTypeManuIdTerm2")> <InlineData("getEngineIdsByTecDocEngineNo")>
    Public Sub Job11_MotorListsAndSearch(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getMotorByIds")> <InlineData("getMotorByIdsStringList")> <InlineData("getMotorByIds2")>
    <InlineData("getMotorByIds2StringList")> <InlineData("getMotorByIds2Single")>
    Public Sub Job12_MotorDetailsByIds(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getVendorIds")> <InlineData("getVendorIds2")> <InlineData("getMarkById")>
    Public Sub Job13_VendorsAndMarks(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getShortCuts2")> <InlineData("getLinkedShortCuts")> <InlineData("getChildNodesAllLinkingTarget2")>
    <InlineData("getLinkedChildNodesAllLinkingTarget")> <InlineData("getChildNodesAllLinkingTargetShortCut2")>
    <InlineData("getLinkedChildNodesAllLinkingTargetShortCut")> <InlineData("getChildNodesPattern")>
    Public Sub Job14_AssemblyGroupTreeAndShortCuts(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getGenericArticlesByManufacturer4")> <InlineData("getGenericArticlesByManufacturer4StringList")>
    <InlineData("getGenericArticlesByManufacturer4Single")> <InlineData("getGenericArticlesByManufacturer5")>
    <InlineData("getGenericArticlesByManufacturer5Single")> <InlineData("getGenericArticlesByManufacturer6")>
    <InlineData("getGenericArticlesByManufacturer6StringList")> <InlineData("getGenericArticlesByManufacturer6Single")>
    Public Sub Job15_GenericArticlesOfAManufacturer(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getArticlesByIds2")> <InlineData("getAssignedArticlesByIds2")> <InlineData("getAssignedArticlesByIds2Single")>
    <InlineData("getDirectArticlesByIds2")> <InlineData("getDirectArticlesByIds2StringList")> <InlineData("getDirectArticlesByIds2Single")>
    Public Sub Job16_ArticleDetailsByIds(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getArticleIds2")> <InlineData("getArticleIds2StringList")> <InlineData("getArticleIds2Single")>
    <InlineData("getArticleIds3")> <InlineData("getArticleIds3StringList")> <InlineData("getArticleIds3Single")>
    <InlineData("getArticleDirectSearchAllNumbers2")>
    Public Sub Job17_ArticleSearch(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getRequiredAttributes")> <InlineData("getCriteriaAttributesByCriteriaArticles")>
    <InlineData("getCriteriaAttributesByCriteriaArticlesStringList")> <InlineData("getCriteriaAttributesByCriteriaArticlesSingle")>
    <InlineData("getCriteriaFilterArticlesByValues")> <InlineData("getCriteriaFilterArticlesByValuesStringList")>
    <InlineData("getCriteriaFilterArticlesByValuesSingle")> <InlineData("getCriteriaFilterArticlesByValuesNumeric")>
    <InlineData("getCriteriaFilterArticlesByValuesNumericStringList")> <InlineData("getCriteriaFilterArticlesByValuesNumericSingle")>
    <InlineData("getCriteriaFilterArticlesByValuesInterval")> <InlineData("getCriteriaFilterArticlesByValuesIntervalStringList")>
    <InlineData("getCriteriaFilterArticlesByValuesIntervalSingle")>
    Public Sub Job18_CriteriaAttributesAndFilters(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getArticleDocuments")> <InlineData("getThumbnailByArticleId")> <InlineData("getCsgDocumentDataByArticleId2")>
    <InlineData("getCsgDocumentsByArticleId")> <InlineData("getCoordinatesByArticleDocument")> <InlineData("getArticleDocumentsByDocId")>
    Public Sub Job19_ArticleDocuments(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getArticleHasAccessoryList")> <InlineData("getArticleAccessoryList4")> <InlineData("getArticlePartList2")>
    Public Sub Job20_AccessoriesAndPartLists(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    <Theory>
    <InlineData("getArticleLinkedAllLinkingTarget2")> <InlineData("getArticleLinkedAllLinkingTargetManufacturer")>
    <InlineData("getArticleLinkedAllLinkingTargetsByIds2")> <InlineData("getArticleLinkedAllLinkingTargetsByIds2Single")>
    Public Sub Job21_ArticleLinkages(ByVal operation As String)
        AssertRoundTrip(fixture.NewService(), operation)
    End Sub

    ''' <summary>
    ''' One row per public service method marked SoapRpcMethod, so each SOAP operation is covered by
    ''' Job22 without being listed.
    ''' </summary>
    Public Shared ReadOnly Property AllOperations As IEnumerable(Of Object())
        Get
            Return From method In GetType(TecdocToCatService).GetMethods()
                   Where method.GetCustomAttribute(Of SoapRpcMethodAttribute)() IsNot Nothing
                   Select New Object() {method.Name}
        End Get
    End Property

    ' Every getXAsync: the answer arrives in getXCompleted, with the userState given.
    <Theory>
    <MemberData(NameOf(AllOperations))>
    Public Sub Job22_AsynchronousCalls(ByVal operation As String)
        Dim service As TecdocToCatService = fixture.NewService()
        Dim arrived As AsyncCompletedEventArgs = Nothing
        Dim done As New ManualResetEvent(False)
        ' One handler serves every event. CreateDelegate binds it to each specific handler type,
        ' because each event's argument type derives from AsyncCompletedEventArgs.
        Dim handler As Action(Of Object, AsyncCompletedEventArgs) = Sub(sender, e)
                                                                        arrived = e
                                                                        done.Set()
                                                                    End Sub
        Dim completed As EventInfo = GetType(TecdocToCatService).GetEvent(operation & "Completed")
        completed.AddEventHandler(service, [Delegate].CreateDelegate(completed.EventHandlerType, handler.Target, handler.Method))
        Dim state As New Object()
        ' Operations without a parameter, such as getLoad and getTarget, get no request, and their
        ' Async overload takes only userState.
        Dim request As Object = If(Method(operation).GetParameters().Length = 0, Nothing, RequestFor(operation))
        Dim arguments As Object() = If(request Is Nothing, New Object() {state}, New Object() {request, state})
        ' The overload is chosen by the runtime argument types: (request, Object) or (Object).
        ' State is a plain Object, which matches the userState parameter of the overload that
        ' takes one.
        GetType(TecdocToCatService).GetMethod(operation & "Async", Array.ConvertAll(arguments, Function(argument) argument.GetType())).Invoke(service, arguments)
        ' Waits at most 30 seconds, so a completion that never fires fails the test instead of
        ' hanging it.
        Assert.True(done.WaitOne(30000), operation & "Completed was not raised")
        Assert.Same(state, arrived.UserState)
        Assert.Null(arrived.Error)
        ' Result is read by reflection because each event argument type declares its own Result.
        Dim result As Object = arrived.GetType().GetProperty("Result").GetValue(arrived)
        If operation = "getLoad" Then
            ' Only a positive count is checked, because the shared server's count depends on the
            ' tests that ran before.
            Assert.True(CType(result, Integer) > 0)
        ElseIf operation = "getTarget" Then
            Assert.Equal(fixture.Url & "/", result)
        Else
            AssertAnswers(request, result)
        End If
    End Sub

    ' A pending call, against a listener that accepts and never answers, ends with Cancelled.
    <Fact>
    Public Sub Job23_CancelAPendingCall()
        ' The listener accepts connections but never reads or writes, so the HTTP call stays
        ' pending.
        Dim silent As New Sockets.TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        Try
            Dim service As New TecdocToCatService() With {.Url = "http://localhost:" & CType(silent.LocalEndpoint, IPEndPoint).Port & "/TecdocToCat"}
            Dim arrived As getLanguagesCompletedEventArgs = Nothing
            Dim done As New ManualResetEvent(False)
            AddHandler service.getLanguagesCompleted, Sub(sender, e)
                                                          arrived = e
                                                          done.Set()
                                                      End Sub
            Dim state As New Object()
            service.getLanguagesAsync(New LanguagesRequest With {.lang = "en"}, state)
            ' Blocks until the service connects, so cancelling happens while the request is in
            ' flight.
            Dim connection As Sockets.TcpClient = silent.AcceptTcpClient()
            ' CancelAsync finds the pending call by its userState object.
            service.CancelAsync(state)
            Assert.True(done.WaitOne(30000))
            Assert.True(arrived.Cancelled)
            Assert.Same(state, arrived.UserState)
            ' AsyncCompletedEventArgs throws InvalidOperationException from Result once Cancelled
            ' is True.
            Assert.Throws(Of InvalidOperationException)(Function() arrived.Result)
            ' The connection stays open until the assertions are done, so the call cannot end on
            ' its own before it is cancelled.
            connection.Close()
        Finally
            silent.Stop()
        End Try
    End Sub

    ' The endpoint comes from the setting in the caller's configuration.
    <Fact>
    Public Sub Job24_EndpointFromTheCallersConfiguration()
        ' The caller prints its Url and then getTarget's answer, both coming from the
        ' configuration that Run writes.
        Assert.Equal(New String() {fixture.Url, fixture.Url & "/"}, ConfiguredCaller.Run(fixture.Url, "endpoint"))
    End Sub
End Class
