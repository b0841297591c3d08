' The library's example: a candidate reads the server time, logs in with a photo and sends it; the
' commission reads the photo back.
' Run: mono Example.exe http://127.0.0.1:PORT/ USERNAME PHOTO_FILE [PASSWORD]
Module Example

    ' The stand-in service takes any token that is not empty; a real service hands out its own.
    Private Const wsToken As String = "example"

    Sub Main(ByVal args() As String)
        Dim binding As New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue, .ReaderQuotas = Xml.XmlDictionaryReaderQuotas.Max}
        Dim client As New ServiceSoapClient(binding, New EndpointAddress(args(0)))
        Dim clientToken As String = Guid.NewGuid().ToString()
        UserName = args(1)
        AccFotoCandidato = IO.File.ReadAllBytes(args(2))
        Password = If(args.Length > 3, args(3), String.Empty)

        Dim serverTime As Date = client.GetServerTime(New GetServerTimeRequest(New myHeader())).GetServerTimeResult
        ServerDT_Diff = serverTime - Date.Now
        Console.WriteLine("Server time: " & serverTime.ToString("yyyy-MM-dd HH:mm:ss") & " (difference " & ServerDT_Diff.ToString() & ")")

        Dim login As LoginAccettazioneResponse = client.LoginAccettazione(New LoginAccettazioneRequest(wsToken, UserName, Password, AccFotoCandidato, clientToken, Nothing))
        Console.WriteLine("Login: " & login.LoginAccettazioneResult)

        Dim sent As SendFotoCandidatoResponse = client.SendFotoCandidato(New SendFotoCandidatoRequest(wsToken, clientToken, AccFotoCandidato))
        Console.WriteLine("Photo sent: " & sent.SendFotoCandidatoResult)

        Dim latest As GetUltimaFotoCandidatoResponse = client.GetUltimaFotoCandidato(New GetUltimaFotoCandidatoRequest(New myHeader(), wsToken, Nothing, clientToken, Nothing, False))
        Console.WriteLine("Photo read back: " & latest.GetUltimaFotoCandidatoResult & ", " & If(latest.Foto Is Nothing, 0, latest.Foto.Length) & " bytes")
        client.Close()
    End Sub

End Module
