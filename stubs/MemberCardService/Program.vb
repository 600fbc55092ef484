' Stand-in for the member-card service, which can't be had here; it is not the real service.
' Usage: dotnet run --project stubs/MemberCardService -- PORT
Module Program
    Sub Main(args As String())
        Dim service As New StandInService(Integer.Parse(args(0), CultureInfo.InvariantCulture))
        service.Start()
        Console.WriteLine($"Stand-in member-card service on net.tcp://127.0.0.1:{service.Port}/WcfService")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
