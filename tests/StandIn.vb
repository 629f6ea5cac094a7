''' <summary>Starts the stand-in once for all tests, on a free loopback port, with a user
''' name and password made up here, and stops it at the end.</summary>
Public Class StandInFixture
    Implements IDisposable

    Public ReadOnly Username As String = "user" & Guid.NewGuid().ToString("N").Substring(0, 8) & "@example.com"
    Public ReadOnly Password As String = Guid.NewGuid().ToString("N")
    Public ReadOnly Endpoint As String
    Private ReadOnly server As SforceStandIn.StandInServer

    Public Sub New()
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        server = New SforceStandIn.StandInServer(port, Username, Password)
        server.Start()
        Endpoint = server.Endpoint
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub
End Class

<CollectionDefinition("StandIn")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class

''' <summary>Signing in with each client, and a few short forms the tests share.</summary>
Public Module Helpers
    Public Function NewSoapClient(fx As StandInFixture) As SoapClient
        Return New SoapClient(New BasicHttpBinding(), New EndpointAddress(fx.Endpoint))
    End Function

    ''' <summary>A SoapClient signed in as the stand-in's user, and its session header.</summary>
    Public Function LoginSoapClient(fx As StandInFixture, ByRef session As SessionHeader) As SoapClient
        Dim client = NewSoapClient(fx)
        Dim result = client.login(New loginRequest With {.username = fx.Username, .password = fx.Password}).result
        session = New SessionHeader With {.sessionId = result.sessionId}
        Return client
    End Function

    ''' <summary>An SforceService (or subclass) signed in as the stand-in's user.</summary>
    Public Function LoginSforceService(Of T As {SFDCService.SforceService, New})(fx As StandInFixture) As T
        Dim client As New T With {.Url = fx.Endpoint}
        Dim result = client.login(fx.Username, fx.Password)
        client.Url = result.serverUrl
        client.SessionHeaderValue = New SFDCService.SessionHeader With {.sessionId = result.sessionId}
        Return client
    End Function

    Public Function LoginSforceService(fx As StandInFixture) As SFDCService.SforceService
        Return LoginSforceService(Of SFDCService.SforceService)(fx)
    End Function

    ''' <summary>Accounts named tag-1, tag-2, ... with the tag as Industry.</summary>
    Public Function Accounts(tag As String, count As Integer) As sObject()
        Return Enumerable.Range(1, count).Select(Function(i) New Account With {.Name = tag & "-" & i, .Industry = tag}).ToArray()
    End Function

    Public Function Names(records As IEnumerable(Of sObject)) As String()
        Return records.Select(Function(r) CType(r, Account).Name).ToArray()
    End Function

    ''' <summary>The call fails with a SOAP fault whose faultstring starts with the code.</summary>
    Public Sub AssertFault(code As String, action As Action)
        Dim ex = Assert.ThrowsAny(Of Exception)(action)
        Assert.StartsWith(code & ":", ex.Message)
    End Sub
End Module
