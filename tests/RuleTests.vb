' The rules and error paths that the jobs rest on.
<Collection("stand-in")>
Public Class RuleTests
    Private ReadOnly fixture As StandInFixture

    Public Sub New(ByVal fixture As StandInFixture)
        Me.fixture = fixture
    End Sub

    ' A caller's subclass that asks for an operation the service doesn't have.
    Private Class UnknownOperationCaller
        Inherits TecdocToCatService

        <SoapRpcMethod("", RequestNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", ResponseNamespace:="http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat")>
        Public Function getNothing() As Integer
            Return CType(Me.Invoke("getNothing", New Object(-1) {})(0), Integer)
        End Function
    End Class

    <Fact>
    Public Sub FailuresReachASynchronousCallerAsExceptions()
        Dim fault As SoapException = Assert.Throws(Of SoapException)(Function() New UnknownOperationCaller() With {.Url = fixture.Url}.getNothing())
        Assert.Contains("getNothing", fault.Message)
        Dim notListening As New TecdocToCatService() With {.Url = "http://localhost:1/TecdocToCat"}
        Assert.Throws(Of WebException)(Function() notListening.getLanguages(New LanguagesRequest()))
    End Sub

    <Fact>
    Public Sub AnAsynchronousFailureArrivesInErrorAndResultThrows()
        Dim service As New TecdocToCatService() With {.Url = "http://localhost:1/TecdocToCat"}
        Dim arrived As getCountriesCompletedEventArgs = Nothing
        Dim done As New ManualResetEvent(False)
        AddHandler service.getCountriesCompleted, Sub(sender, e)
                                                      arrived = e
                                                      done.Set()
                                                  End Sub
        Dim state As New Object()
        service.getCountriesAsync(New CountriesRequest(), state)
        Assert.True(done.WaitOne(30000))
        Assert.IsType(Of WebException)(arrived.Error)
        Assert.Same(state, arrived.UserState)
        Dim thrown As TargetInvocationException = Assert.Throws(Of TargetInvocationException)(Function() arrived.Result)
        Assert.Same(arrived.Error, thrown.InnerException)
    End Sub

    ' TecdocToCatService.2.vb: a local address whose credentials were not set explicitly loses
    ' UseDefaultCredentials on a change to a remote address; once set explicitly, it stays.
    <Fact>
    Public Sub UrlChangeClearsDefaultCredentialsOnlyWhenNotSetExplicitly()
        ' To a remote address; to another local one; to a remote one after an explicit True.
        Assert.Equal(New String() {"False", "True", "True"}, ConfiguredCaller.Run(fixture.Url, "credentials"))
    End Sub

    <Fact>
    Public Sub WithNoSettingTheDefaultEndpointOfMySettingsIsTaken()
        Dim service As New TecdocToCatService()
        Assert.Equal("http://webservice-cs.tecdoc.net/pegasus-2-0/services/TecdocToCat", service.Url)
        Assert.False(service.UseDefaultCredentials)
    End Sub
End Class
