' Stand-in for the remote e-invoice and e-despatch services. Start it with
' dotnet run --project stubs/EdmService -- http://127.0.0.1:8080/
Module Program
    Sub Main(args As String())
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: EdmService <listen-url>, e.g. http://127.0.0.1:8080/")
            Environment.Exit(2)
        End If
        Dim prefix = args(0).TrimEnd("/"c) & "/"
        Dim host As New SoapHost(prefix, Store.Load(IO.Path.Combine(AppContext.BaseDirectory, "seed.xml")))
        host.Start()
        Console.WriteLine("EdmService stand-in: " & prefix & "EFaturaEDM and " & prefix & "EIrsaliyeEDM")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
