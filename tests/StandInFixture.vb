' Starts the stand-in of stubs/ in-process on a free localhost port, once for all tests.
Public Class StandInFixture
    Implements IDisposable

    Public ReadOnly Server As StandInServer
    Public ReadOnly Url As String

    Public Sub New()
        ' Port 0 yields a free port, which is released so the server can bind it.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Url = "http://localhost:" & port & "/pegasus-2-0/services/TecdocToCat"
        ' The server listens at the url with a trailing "/", which getTarget returns.
        Server = New StandInServer(Url & "/")
        Server.Start()
    End Sub

    Public Function NewService() As TecdocToCatService
        Return New TecdocToCatService() With {.Url = Url}
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
    End Sub
End Class

<CollectionDefinition("stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class
