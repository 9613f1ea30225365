' Small working replacement for the IAI shop's SOAP server, which can't be had here. It serves
' orders/get and orders/update on 127.0.0.1 from IAIshop_dane.xml.
' Start: mono IAIshop.exe PORT (Ctrl+C stops it)

Module Program

    Sub Main(ByVal args As String())
        Dim serwer As New Serwer_IAIshop(Integer.Parse(args(0)))
        serwer.Start()
        Console.WriteLine("IAI shop stand-in: http://127.0.0.1:" & serwer.Port & "/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
