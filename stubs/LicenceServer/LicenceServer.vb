' Stand-in for the licence server, which cannot be had here. It listens on the activation address
' that the program's config names (the setting AdresAktywacji, on 127.0.0.1) and refuses every
' activation, whatever it is sent.
Public Module LicenceServer

    Public Const Odmowa As String = "Aktywacja odrzucona: klucz nie jest ważny."

    ' Starts listening on the host and port of the address; stop it with the returned listener.
    Public Function Start(ByVal adres As String) As HttpListener
        Dim uri As New Uri(adres)
        Dim listener As New HttpListener()
        listener.Prefixes.Add(uri.GetLeftPart(UriPartial.Authority) & "/")
        listener.Start()
        Dim watek As New Threading.Thread(Sub() Obsluz(listener)) With {.IsBackground = True}
        watek.Start()
        Return listener
    End Function

    Private Sub Obsluz(ByVal listener As HttpListener)
        Do While listener.IsListening
            Dim kontekst As HttpListenerContext
            Try
                kontekst = listener.GetContext()
            Catch ex As HttpListenerException
                Return
            End Try
            Using czytnik As New IO.StreamReader(kontekst.Request.InputStream)
                Console.WriteLine("Aktywacja: " & czytnik.ReadToEnd())
            End Using
            Dim bajty = Text.Encoding.UTF8.GetBytes(Odmowa)
            kontekst.Response.ContentType = "text/plain; charset=utf-8"
            kontekst.Response.OutputStream.Write(bajty, 0, bajty.Length)
            kontekst.Response.Close()
        Loop
    End Sub

    ' Usage: LicenceServer.exe [path of UprawnieniaBudowlane.exe.config]
    Sub Main(ByVal args As String())
        Dim config As String = If(args.Length > 0, args(0), "UprawnieniaBudowlane.exe.config")
        Dim adres As String = XDocument.Load(config).Descendants("setting").First(Function(s) s.@name = "AdresAktywacji").Value
        Start(adres)
        Console.WriteLine("Serwer licencji (zawsze odmawia) na " & adres)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
