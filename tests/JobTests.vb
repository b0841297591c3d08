''' <summary>
''' One test a job of the library: ServiceSoapClient over BasicHttpBinding to the stand-in exam
''' service, opened afresh for each test on a free loopback port.
''' </summary>
Public Class JobTests
    Implements IDisposable

    Private ReadOnly host As ServiceHost
    Private ReadOnly client As ServiceSoapClient

    ''' <summary>
    ''' Binding a listener to port 0 lets the system pick an unused loopback port; the listener is
    ''' stopped again before the host opens, so the host can take that port.
    ''' </summary>
    Public Sub New()
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim address As String = "http://127.0.0.1:" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port & "/"
        listener.Stop()
        host = ExamService.ExamServiceHost.Open(address)
        client = New ServiceSoapClient(New BasicHttpBinding(), New EndpointAddress(address))
    End Sub

    ''' <summary>
    ''' The client is aborted rather than closed, so no closing exchange with the host is needed,
    ''' and the host is closed last.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        client.Abort()
        host.Close()
    End Sub

    <Fact>
    Public Sub Acceptance_PhotoTimeComesBackEmptyThenAsSent()
        Dim header As New myHeader() With {.NomeDB = "sessione"}
        Dim first = client.GetTimeFotoAccettazioneCandidatoExternal(New GetTimeFotoAccettazioneCandidatoExternalRequest(header, "ws", "candidato", Nothing, Nothing))
        Assert.Equal(0, first.GetTimeFotoAccettazioneCandidatoExternalResult)
        Assert.False(first.time.HasValue)

        Dim taken As New Date(2026, 12, 15, 9, 30, 15)
        Dim second = client.GetTimeFotoAccettazioneCandidatoExternal(New GetTimeFotoAccettazioneCandidatoExternalRequest(header, "ws", "candidato", taken, New Byte() {1, 2, 3}))
        ' The second call's time and photo are now kept under their member names and come back in
        ' the same-named response members, whose types accept them.
        Assert.Equal(taken, second.time.Value)
        Assert.Equal(New Byte() {1, 2, 3}, second.foto)
    End Sub

    <Fact>
    Public Sub Candidate_ReadsServerTimeAndHeartBeat()
        Dim before As Date = Date.Now.AddSeconds(-1)
        Dim serverTime As Date = client.GetServerTime(New GetServerTimeRequest(New myHeader())).GetServerTimeResult
        Assert.InRange(serverTime, before, Date.Now.AddSeconds(1))

        Dim beat = client.HeartBeat_AttesaInizioProva(New HeartBeat_AttesaInizioProvaRequest("ws", "candidato", "00:10:00", True, Nothing, Nothing))
        Assert.Equal(0, beat.HeartBeat_AttesaInizioProvaResult)
        ' Both values come back only because the heartbeat response has members named like request
        ' members that were filled in this call.
        Assert.Equal("00:10:00", beat.StartRemainingTime)
        Assert.True(beat.StartEsame.Value)
    End Sub

    <Fact>
    Public Sub Commission_LatestPhotoIsTheOneLastReceived()
        Dim photo As Byte() = {255, 216, 255, 224}
        Dim byCode = client.GetFotoCandidato(New GetFotoCandidatoRequest("ws", "commissione", "RSSMRA80A01H501U", photo))
        Assert.Equal("RSSMRA80A01H501U", byCode.Codicefiscale)

        ' This request passes Nothing for its photo, which does not replace the kept value, so
        ' Foto returns the bytes sent by the earlier GetFotoCandidato call under the same member
        ' name.
        Dim latest = client.GetUltimaFotoCandidato(New GetUltimaFotoCandidatoRequest(New myHeader(), "ws", "commissione", "candidato", Nothing, False))
        Assert.Equal(0, latest.GetUltimaFotoCandidatoResult)
        Assert.Equal(photo, latest.Foto)
    End Sub

    <Fact>
    Public Sub Chat_MessagesAndSendersComeBack()
        Dim messages As String() = {"Buongiorno", "Può iniziare"}
        Dim chat = client.GetChatAllMsgCommissioneCandidato(New GetChatAllMsgCommissioneCandidatoRequest(New myHeader(), "ws", "candidato", messages, {"commissione", "candidato"}))
        Assert.Equal(0, chat.GetChatAllMsgCommissioneCandidatoResult)
        Assert.Equal(messages, chat.Messaggi)
        Assert.Equal({"commissione", "candidato"}, chat.lstMsgSender)
    End Sub

    <Fact>
    Public Sub ConnectionTest_DownloadsPayloadAndUploads()
        Assert.Equal(1024, client.TestDownload(New TestDownloadRequest("utente", "segreta", "00-11-22-33-44-55")).TestDownloadResult.Length)
        Assert.True(client.TestUpload(New TestUploadRequest("utente", "segreta", "00-11-22-33-44-55", New Byte(99) {})).TestUploadResult)
    End Sub

    <Fact>
    Public Sub Results_ScoresComeBack()
        Dim scores = client.GetPunteggioCandidati(New GetPunteggioCandidatiRequest(New myHeader(), "ws", "commissione", "<candidati/>", 3, 1))
        Assert.Equal(0, scores.GetPunteggioCandidatiResult)
        Assert.Equal("<candidati/>", scores.ElencoCandidati)
        Assert.Equal(3, scores.NumeroCandidatiPromossi)
        Assert.Equal(1, scores.NumeroCandidatiBocciati)
    End Sub

    <Fact>
    Public Sub Settings_SetsSessionStateAndAnswersTest()
        Assert.Equal(0, client.SetValoreImpostazione(New SetValoreImpostazioneRequest(New myHeader(), "ws", enStatoSessioni.EsameAvviato)).SetValoreImpostazioneResult)
        ' A String result is the operation name, taken from the last segment of the action, so
        ' this reads back "test".
        Assert.Equal("test", client.test(New testRequest(New myHeader())).testResult)
    End Sub

    <Fact>
    Public Sub Contract_EachActionIsItsRequestWrapperInTheServiceNamespace()
        Dim serviceNamespace = GetType(ServiceSoap).GetCustomAttributes(GetType(ServiceContractAttribute), False).Cast(Of ServiceContractAttribute)().Single().Namespace
        For Each operation As Reflection.MethodInfo In GetType(ServiceSoap).GetMethods()
            ' Single throws unless the first parameter's type carries exactly one MessageContract
            ' attribute, so an unwrapped operation fails here.
            Dim wrapper = operation.GetParameters()(0).ParameterType.GetCustomAttributes(GetType(MessageContractAttribute), False).Cast(Of MessageContractAttribute)().Single()
            Dim contract = operation.GetCustomAttributes(GetType(OperationContractAttribute), False).Cast(Of OperationContractAttribute)().Single()
            Assert.Equal(wrapper.WrapperName, operation.Name)
            ' With the action equal to namespace plus wrapper name, the text after the last slash
            ' is the operation name only if the namespace itself ends with a slash.
            Assert.Equal(wrapper.WrapperNamespace & wrapper.WrapperName, contract.Action)
            Assert.Equal(operation.Name & "Response", operation.ReturnType.Name)
            For Each message As Type In {operation.GetParameters()(0).ParameterType, operation.ReturnType}
                Assert.Equal(serviceNamespace, message.GetCustomAttributes(GetType(MessageContractAttribute), False).Cast(Of MessageContractAttribute)().Single().WrapperNamespace)
                For Each member As Reflection.FieldInfo In message.GetFields()
                    ' Every public field of both messages must carry exactly one member attribute
                    ' in the service namespace.
                    Assert.Equal(serviceNamespace, member.GetCustomAttributes(GetType(MessageContractMemberAttribute), False).Cast(Of MessageContractMemberAttribute)().Single().Namespace)
                Next
            Next
        Next
    End Sub

End Class
