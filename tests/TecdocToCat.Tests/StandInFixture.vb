Imports System.ServiceModel
Imports ValteTec.Service.TecdocService

' Starts the stand-in service in-process on 127.0.0.1 at a free port.
Public Class StandInFixture
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run in declaration order, so Url gets its port before Service is built
    ''' with that Url.
    ''' </summary>
    Public ReadOnly Url As String = "http://127.0.0.1:" & FreePort() & "/"
    Public ReadOnly Service As New TecdocStandIn.StandIn(Url, "tests")

    Public Sub New()
        Service.Start()
    End Sub

    Public Function NewClient() As TecdocToCatClient
        Return New TecdocToCatClient(New BasicHttpBinding(), New EndpointAddress(Url))
    End Function

    Public Shared Function FreePort() As Integer
        ' Binding to port 0 makes the operating system pick an unused loopback port. The listener
        ' is stopped at once, so only the number is kept.
        Dim probe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, System.Net.IPEndPoint).Port
        probe.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Service.Stop()
    End Sub
End Class
