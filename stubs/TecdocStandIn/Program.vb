' Stand-in for the TecdocToCat catalogue service, which cannot be had here.
' Usage: TecdocStandIn <address, e.g. http://127.0.0.1:8095/> [target name]

Module Program
    Sub Main(ByVal args As String())
        Dim service As New StandIn(args(0), If(args.Length > 1, args(1), "TecdocStandIn"))
        service.Start()
        Console.WriteLine("TecdocToCat stand-in listening on " & args(0))
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub
End Module
