' Starts the provider site stand-in: ProviderSite.exe <accounts.xml> <address>
Module Program
    Sub Main(ByVal args As String())
        If args.Length < 2 Then
            Console.WriteLine("usage: ProviderSite.exe <accounts.xml> <address such as http://127.0.0.1:8080/>")
            Environment.Exit(2)
        End If
        Dim site As New Site(args(0))
        site.Start(args(1))
        Console.WriteLine("Provider site at " & args(1) & "; Ctrl+C stops it.")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
