Namespace EsameOnline.ServiceReference
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.ixnotro.it/", ConfigurationName:="ServiceReference.ServiceSoap")>  _
    Public Interface ServiceSoap
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/LoginAccettazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoginAccettazione(ByVal request As LoginAccettazioneRequest) As LoginAccettazioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/LoginAccettazioneExternal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoginAccettazioneExternal(ByVal request As LoginAccettazioneExternalRequest) As LoginAccettazioneExternalResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/VerificaPrenotazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VerificaPrenotazione(ByVal request As VerificaPrenotazioneRequest) As VerificaPrenotazioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendAllegatoAccettazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendAllegatoAccettazione(ByVal request As SendAllegatoAccettazioneRequest) As SendAllegatoAccettazioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetTimeFotoAccettazioneCandidatoExternal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTimeFotoAccettazioneCandidatoExternal(ByVal request As GetTimeFotoAccettazioneCandidatoExternalRequest) As GetTimeFotoAccettazioneCandidatoExternalResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetServerTime", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerTime(ByVal request As GetServerTimeRequest) As GetServerTimeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/HeartBeat_AttesaInizioProva", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function HeartBeat_AttesaInizioProva(ByVal request As HeartBeat_AttesaInizioProvaRequest) As HeartBeat_AttesaInizioProvaResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetStatoCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStatoCandidato(ByVal request As GetStatoCandidatoRequest) As GetStatoCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendFotoCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendFotoCandidato(ByVal request As SendFotoCandidatoRequest) As SendFotoCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendFotoExternalCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendFotoExternalCandidato(ByVal request As SendFotoExternalCandidatoRequest) As SendFotoExternalCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendAudioCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendAudioCandidato(ByVal request As SendAudioCandidatoRequest) As SendAudioCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetRisposta", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRisposta(ByVal request As GetRispostaRequest) As GetRispostaResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendLogClient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendLogClient(ByVal request As SendLogClientRequest) As SendLogClientResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendLogClientCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendLogClientCandidato(ByVal request As SendLogClientCandidatoRequest) As SendLogClientCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetElencoCandidati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetElencoCandidati(ByVal request As GetElencoCandidatiRequest) As GetElencoCandidatiResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetFotoCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFotoCandidato(ByVal request As GetFotoCandidatoRequest) As GetFotoCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetUltimaFotoCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUltimaFotoCandidato(ByVal request As GetUltimaFotoCandidatoRequest) As GetUltimaFotoCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetUltimaFotoCandidatoExternal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUltimaFotoCandidatoExternal(ByVal request As GetUltimaFotoCandidatoExternalRequest) As GetUltimaFotoCandidatoExternalResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetUltimeFotoCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUltimeFotoCandidato(ByVal request As GetUltimeFotoCandidatoRequest) As GetUltimeFotoCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetUltimaFotoTuttiCandidatiByteArray", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUltimaFotoTuttiCandidatiByteArray(ByVal request As GetUltimaFotoTuttiCandidatiByteArrayRequest) As GetUltimaFotoTuttiCandidatiByteArrayResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetElencoFotoCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetElencoFotoCandidato(ByVal request As GetElencoFotoCandidatoRequest) As GetElencoFotoCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetElencoFotoExtCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetElencoFotoExtCandidato(ByVal request As GetElencoFotoExtCandidatoRequest) As GetElencoFotoExtCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetElencoAudioCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetElencoAudioCandidato(ByVal request As GetElencoAudioCandidatoRequest) As GetElencoAudioCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetElencoLogCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetElencoLogCandidato(ByVal request As GetElencoLogCandidatoRequest) As GetElencoLogCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetAudioCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAudioCandidato(ByVal request As GetAudioCandidatoRequest) As GetAudioCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetSingleFotoCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSingleFotoCandidato(ByVal request As GetSingleFotoCandidatoRequest) As GetSingleFotoCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetFullAudioCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFullAudioCandidato(ByVal request As GetFullAudioCandidatoRequest) As GetFullAudioCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetAllegatoAccettazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllegatoAccettazione(ByVal request As GetAllegatoAccettazioneRequest) As GetAllegatoAccettazioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetMessaggiPredefinitiChat", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMessaggiPredefinitiChat(ByVal request As GetMessaggiPredefinitiChatRequest) As GetMessaggiPredefinitiChatResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetChatMsgCommissioneNonLettiConFotoExt", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChatMsgCommissioneNonLettiConFotoExt(ByVal request As GetChatMsgCommissioneNonLettiConFotoExtRequest) As GetChatMsgCommissioneNonLettiConFotoExtResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetChatAllMsgCommissioneCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetChatAllMsgCommissioneCandidato(ByVal request As GetChatAllMsgCommissioneCandidatoRequest) As GetChatAllMsgCommissioneCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/TestDownload", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TestDownload(ByVal request As TestDownloadRequest) As TestDownloadResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/TestUpload", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TestUpload(ByVal request As TestUploadRequest) As TestUploadResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/InvioAllegatoTestConnessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InvioAllegatoTestConnessione(ByVal request As InvioAllegatoTestConnessioneRequest) As InvioAllegatoTestConnessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetFotoTestConnessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFotoTestConnessione(ByVal request As GetFotoTestConnessioneRequest) As GetFotoTestConnessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetAudioTestConnessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAudioTestConnessione(ByVal request As GetAudioTestConnessioneRequest) As GetAudioTestConnessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetImgAudioWaveTestConnessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetImgAudioWaveTestConnessione(ByVal request As GetImgAudioWaveTestConnessioneRequest) As GetImgAudioWaveTestConnessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetLogTestConnessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLogTestConnessione(ByVal request As GetLogTestConnessioneRequest) As GetLogTestConnessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetStatoTestConnessioneExt", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStatoTestConnessioneExt(ByVal request As GetStatoTestConnessioneExtRequest) As GetStatoTestConnessioneExtResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetPunteggioCandidati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPunteggioCandidati(ByVal request As GetPunteggioCandidatiRequest) As GetPunteggioCandidatiResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetCandidatoPunteggio", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCandidatoPunteggio(ByVal request As GetCandidatoPunteggioRequest) As GetCandidatoPunteggioResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SetValidazioneCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SetValidazioneCandidato(ByVal request As SetValidazioneCandidatoRequest) As SetValidazioneCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SetValidaTuttiCandidati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SetValidaTuttiCandidati(ByVal request As SetValidaTuttiCandidatiRequest) As SetValidaTuttiCandidatiResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/CheckValidati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckValidati(ByVal request As CheckValidatiRequest) As CheckValidatiResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendResultToCPOAM", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendResultToCPOAM(ByVal request As SendResultToCPOAMRequest) As SendResultToCPOAMResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendResultToGEAM", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendResultToGEAM(ByVal request As SendResultToGEAMRequest) As SendResultToGEAMResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendResultToOCF", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendResultToOCF(ByVal request As SendResultToOCFRequest) As SendResultToOCFResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendPecRisultatoCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendPecRisultatoCandidato(ByVal request As SendPecRisultatoCandidatoRequest) As SendPecRisultatoCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetDtRisultati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDtRisultati(ByVal request As GetDtRisultatiRequest) As GetDtRisultatiResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetDtPrenotati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDtPrenotati(ByVal request As GetDtPrenotatiRequest) As GetDtPrenotatiResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetDtPartecipanti", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDtPartecipanti(ByVal request As GetDtPartecipantiRequest) As GetDtPartecipantiResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/EsportaQuestionarioCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EsportaQuestionarioCandidato(ByVal request As EsportaQuestionarioCandidatoRequest) As EsportaQuestionarioCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/EsportaLogCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EsportaLogCandidato(ByVal request As EsportaLogCandidatoRequest) As EsportaLogCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/EsportaChatCandidato", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EsportaChatCandidato(ByVal request As EsportaChatCandidatoRequest) As EsportaChatCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetNumeroDataSessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetNumeroDataSessione(ByVal request As GetNumeroDataSessioneRequest) As GetNumeroDataSessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetTipiEsame", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTipiEsame(ByVal request As GetTipiEsameRequest) As GetTipiEsameResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetValoreImpostazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetValoreImpostazione(ByVal request As GetValoreImpostazioneRequest) As GetValoreImpostazioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SetValoreImpostazione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SetValoreImpostazione(ByVal request As SetValoreImpostazioneRequest) As SetValoreImpostazioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/BackupDeleteDataBase", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BackupDeleteDataBase(ByVal request As BackupDeleteDataBaseRequest) As BackupDeleteDataBaseResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetStoricoSessioni", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStoricoSessioni(ByVal request As GetStoricoSessioniRequest) As GetStoricoSessioniResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetStoricoCandidatiXSessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStoricoCandidatiXSessione(ByVal request As GetStoricoCandidatiXSessioneRequest) As GetStoricoCandidatiXSessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetRicercaCandidatiXSessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRicercaCandidatiXSessione(ByVal request As GetRicercaCandidatiXSessioneRequest) As GetRicercaCandidatiXSessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetDomandeRispXSessione", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDomandeRispXSessione(ByVal request As GetDomandeRispXSessioneRequest) As GetDomandeRispXSessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetElencoDbAttivi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetElencoDbAttivi(ByVal request As GetElencoDbAttiviRequest) As GetElencoDbAttiviResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/GetStatistiche", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStatistiche(ByVal request As GetStatisticheRequest) As GetStatisticheResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/SendElencoCandidati", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendElencoCandidati(ByVal request As SendElencoCandidatiRequest) As SendElencoCandidatiResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.ixnotro.it/test", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function test(ByVal request As testRequest) As testResponse
    End Interface
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of ServiceSoap)
        Implements ServiceSoap
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Passes the binding and address straight to ClientBase, so no endpoint is read from
            ' application configuration and the ConfigurationName on the contract is not used; the
            ' caller must supply a binding whose message version and security match the service,
            ' or every later call on this instance fails.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Function LoginAccettazione(ByVal request As LoginAccettazioneRequest) As LoginAccettazioneResponse Implements ServiceSoap.LoginAccettazione
            ' Channel is a ServiceSoap proxy that ClientBase creates on first access; the call
            ' serializes the request with XmlSerializer into a SOAP envelope, stamps it with the
            ' LoginAccettazione Action from the interface attribute, blocks until the reply
            ' arrives, then deserializes it into the response type.
            Return MyBase.Channel.LoginAccettazione(request)
        End Function
        
        '''<remarks/>
        Public Function LoginAccettazioneExternal(ByVal request As LoginAccettazioneExternalRequest) As LoginAccettazioneExternalResponse Implements ServiceSoap.LoginAccettazioneExternal
            ' If the client was never opened explicitly, the first call on the instance opens it
            ' implicitly, and later calls reuse the same channel; creating one client and reusing
            ' it avoids paying the channel setup cost on every request.
            Return MyBase.Channel.LoginAccettazioneExternal(request)
        End Function
        
        '''<remarks/>
        Public Function VerificaPrenotazione(ByVal request As VerificaPrenotazioneRequest) As VerificaPrenotazioneResponse Implements ServiceSoap.VerificaPrenotazione
            ' A SOAP fault from the service is thrown here as a FaultException, because
            ' SupportFaults is set on the operation's XmlSerializerFormat; a fault of this kind
            ' leaves the client channel usable for the next call.
            Return MyBase.Channel.VerificaPrenotazione(request)
        End Function
        
        '''<remarks/>
        Public Function SendAllegatoAccettazione(ByVal request As SendAllegatoAccettazioneRequest) As SendAllegatoAccettazioneResponse Implements ServiceSoap.SendAllegatoAccettazione
            ' Transport failures throw CommunicationException and move the client into the Faulted
            ' state; after that every method of this instance fails, so the caller has to Abort it
            ' and build a new ServiceSoapClient before trying again.
            Return MyBase.Channel.SendAllegatoAccettazione(request)
        End Function
        
        '''<remarks/>
        Public Function GetTimeFotoAccettazioneCandidatoExternal(ByVal request As GetTimeFotoAccettazioneCandidatoExternalRequest) As GetTimeFotoAccettazioneCandidatoExternalResponse Implements ServiceSoap.GetTimeFotoAccettazioneCandidatoExternal
            ' The call is synchronous and holds the calling thread for the whole round trip; with
            ' the standard bindings' default SendTimeout of one minute, a reply still missing
            ' after 60 seconds ends in a TimeoutException.
            Return MyBase.Channel.GetTimeFotoAccettazioneCandidatoExternal(request)
        End Function
        
        '''<remarks/>
        Public Function GetServerTime(ByVal request As GetServerTimeRequest) As GetServerTimeResponse Implements ServiceSoap.GetServerTime
            ' ReplyAction "*" on the contract lets the proxy accept the reply whatever Action
            ' header the service puts on it, so the response is matched to this request by the
            ' channel, not by comparing action names.
            Return MyBase.Channel.GetServerTime(request)
        End Function
        
        '''<remarks/>
        Public Function HeartBeat_AttesaInizioProva(ByVal request As HeartBeat_AttesaInizioProvaRequest) As HeartBeat_AttesaInizioProvaResponse Implements ServiceSoap.HeartBeat_AttesaInizioProva
            ' The method name and Implements clause only bind this wrapper to the interface; the
            ' service dispatches on the Action string in the OperationContract attribute, so
            ' renaming this method leaves the wire format unchanged while editing that string does
            ' not.
            Return MyBase.Channel.HeartBeat_AttesaInizioProva(request)
        End Function
        
        '''<remarks/>
        Public Function GetStatoCandidato(ByVal request As GetStatoCandidatoRequest) As GetStatoCandidatoResponse Implements ServiceSoap.GetStatoCandidato
            ' Request and response are whole message types rather than loose parameters, so what
            ' reaches the wire is decided entirely by the XmlSerializer mapping of those classes;
            ' this line adds nothing to the request and reads nothing from the reply.
            Return MyBase.Channel.GetStatoCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function SendFotoCandidato(ByVal request As SendFotoCandidatoRequest) As SendFotoCandidatoResponse Implements ServiceSoap.SendFotoCandidato
            ' The outgoing message is bounded by the service's receive quota: a request larger
            ' than the server's MaxReceivedMessageSize is refused remotely and the call ends in an
            ' exception instead of returning a response object.
            Return MyBase.Channel.SendFotoCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function SendFotoExternalCandidato(ByVal request As SendFotoExternalCandidatoRequest) As SendFotoExternalCandidatoResponse Implements ServiceSoap.SendFotoExternalCandidato
            ' Follows the same forwarding path as SendFotoCandidato but under its own Action URI,
            ' so the service treats the two as separate operations and a change to one contract
            ' entry does not affect the other.
            Return MyBase.Channel.SendFotoExternalCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function SendAudioCandidato(ByVal request As SendAudioCandidatoRequest) As SendAudioCandidatoResponse Implements ServiceSoap.SendAudioCandidato
            ' Replies are bounded by this client's MaxReceivedMessageSize; with the standard
            ' default of 65,536 bytes, a 70,000-byte reply is rejected while being received and
            ' the call throws instead of returning a truncated response.
            Return MyBase.Channel.SendAudioCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetRisposta(ByVal request As GetRispostaRequest) As GetRispostaResponse Implements ServiceSoap.GetRisposta
            ' The response object is returned exactly as the deserializer built it, with no checks
            ' in between; any validation of its contents belongs to the caller.
            Return MyBase.Channel.GetRisposta(request)
        End Function
        
        '''<remarks/>
        Public Function SendLogClient(ByVal request As SendLogClientRequest) As SendLogClientResponse Implements ServiceSoap.SendLogClient
            ' A timeout or dropped connection does not tell whether the service already ran the
            ' operation; because no retry happens here, a caller that repeats the call must accept
            ' that the request may be processed twice.
            Return MyBase.Channel.SendLogClient(request)
        End Function
        
        '''<remarks/>
        Public Function SendLogClientCandidato(ByVal request As SendLogClientCandidatoRequest) As SendLogClientCandidatoResponse Implements ServiceSoap.SendLogClientCandidato
            ' Shares the channel of this client with every other operation, so if an earlier call
            ' faulted the channel, this call fails immediately even though it has nothing to do
            ' with that earlier request.
            Return MyBase.Channel.SendLogClientCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetElencoCandidati(ByVal request As GetElencoCandidatiRequest) As GetElencoCandidatiResponse Implements ServiceSoap.GetElencoCandidati
            ' Runs on the caller's thread; calling it from a user interface thread freezes the
            ' interface for the length of the network round trip, up to the binding's SendTimeout.
            Return MyBase.Channel.GetElencoCandidati(request)
        End Function
        
        '''<remarks/>
        Public Function GetFotoCandidato(ByVal request As GetFotoCandidatoRequest) As GetFotoCandidatoResponse Implements ServiceSoap.GetFotoCandidato
            ' The SOAP Action header sent here is the GetFotoCandidato URI from the interface, and
            ' the server chooses its handler from that header, so client and service must agree on
            ' the string exactly, including case.
            Return MyBase.Channel.GetFotoCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetUltimaFotoCandidato(ByVal request As GetUltimaFotoCandidatoRequest) As GetUltimaFotoCandidatoResponse Implements ServiceSoap.GetUltimaFotoCandidato
            ' The wrapper keeps no data between calls, so nothing from an earlier call, such as a
            ' login result, is added to this request automatically; anything the service needs
            ' must already be set on the request object.
            Return MyBase.Channel.GetUltimaFotoCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetUltimaFotoCandidatoExternal(ByVal request As GetUltimaFotoCandidatoExternalRequest) As GetUltimaFotoCandidatoExternalResponse Implements ServiceSoap.GetUltimaFotoCandidatoExternal
            ' Uses the same channel and exception rules as GetUltimaFotoCandidato but a distinct
            ' Action, so the service can answer the two differently even when both are called with
            ' similar request data.
            Return MyBase.Channel.GetUltimaFotoCandidatoExternal(request)
        End Function
        
        '''<remarks/>
        Public Function GetUltimeFotoCandidato(ByVal request As GetUltimeFotoCandidatoRequest) As GetUltimeFotoCandidatoResponse Implements ServiceSoap.GetUltimeFotoCandidato
            ' A reply holding several items grows with their number and size, so it is the first
            ' kind of call to hit the receive quota; raising MaxReceivedMessageSize on the binding
            ' passed to the constructor is the only lever in this client.
            Return MyBase.Channel.GetUltimeFotoCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetUltimaFotoTuttiCandidatiByteArray(ByVal request As GetUltimaFotoTuttiCandidatiByteArrayRequest) As GetUltimaFotoTuttiCandidatiByteArrayResponse Implements ServiceSoap.GetUltimaFotoTuttiCandidatiByteArray
            ' XmlSerializer carries a byte array as base64 text, which is about four characters
            ' for every three bytes, so a 60,000-byte array already needs about 80,000 characters
            ' and passes the 65,536-byte default quota.
            Return MyBase.Channel.GetUltimaFotoTuttiCandidatiByteArray(request)
        End Function
        
        '''<remarks/>
        Public Function GetElencoFotoCandidato(ByVal request As GetElencoFotoCandidatoRequest) As GetElencoFotoCandidatoResponse Implements ServiceSoap.GetElencoFotoCandidato
            ' Forwards unchanged; whether the reply is large or small, the whole message is
            ' buffered and deserialized before this method returns, so the caller never sees
            ' partial data.
            Return MyBase.Channel.GetElencoFotoCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetElencoFotoExtCandidato(ByVal request As GetElencoFotoExtCandidatoRequest) As GetElencoFotoExtCandidatoResponse Implements ServiceSoap.GetElencoFotoExtCandidato
            ' Like GetElencoFotoCandidato it goes through the one proxy of this client, and any
            ' FaultException raised for it carries the service's fault text without closing the
            ' channel.
            Return MyBase.Channel.GetElencoFotoExtCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetElencoAudioCandidato(ByVal request As GetElencoAudioCandidatoRequest) As GetElencoAudioCandidatoResponse Implements ServiceSoap.GetElencoAudioCandidato
            ' The call counts against the operation timeout of the inner channel, which by default
            ' comes from the binding's SendTimeout; a caller can lengthen it for slow calls
            ' through InnerChannel.OperationTimeout before invoking.
            Return MyBase.Channel.GetElencoAudioCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetElencoLogCandidato(ByVal request As GetElencoLogCandidatoRequest) As GetElencoLogCandidatoResponse Implements ServiceSoap.GetElencoLogCandidato
            ' The lookup is answered entirely by the service; this client caches nothing, so two
            ' calls made in quick succession each travel to the server and may return different
            ' results.
            Return MyBase.Channel.GetElencoLogCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetAudioCandidato(ByVal request As GetAudioCandidatoRequest) As GetAudioCandidatoResponse Implements ServiceSoap.GetAudioCandidato
            ' Response size limits apply on this side: the binding given to the constructor
            ' decides how large a reply this method can receive, and a reply beyond that limit
            ' throws instead of returning.
            Return MyBase.Channel.GetAudioCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetSingleFotoCandidato(ByVal request As GetSingleFotoCandidatoRequest) As GetSingleFotoCandidatoResponse Implements ServiceSoap.GetSingleFotoCandidato
            ' Request serialization happens on this thread before anything is sent, so a request
            ' object that XmlSerializer cannot write fails here without any message reaching the
            ' service.
            Return MyBase.Channel.GetSingleFotoCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetFullAudioCandidato(ByVal request As GetFullAudioCandidatoRequest) As GetFullAudioCandidatoResponse Implements ServiceSoap.GetFullAudioCandidato
            ' Shares the binding limits of GetAudioCandidato; both replies must fit within the
            ' same MaxReceivedMessageSize because one binding serves every operation of this
            ' client.
            Return MyBase.Channel.GetFullAudioCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetAllegatoAccettazione(ByVal request As GetAllegatoAccettazioneRequest) As GetAllegatoAccettazioneResponse Implements ServiceSoap.GetAllegatoAccettazione
            ' The reply is deserialized into the response type declared on the interface, so a
            ' change to that type's XML mapping on one side without the other shows up here as
            ' missing or empty fields rather than as a compile error.
            Return MyBase.Channel.GetAllegatoAccettazione(request)
        End Function
        
        '''<remarks/>
        Public Function GetMessaggiPredefinitiChat(ByVal request As GetMessaggiPredefinitiChatRequest) As GetMessaggiPredefinitiChatResponse Implements ServiceSoap.GetMessaggiPredefinitiChat
            ' Each call sends a fresh SOAP message and waits for its own reply; nothing returned
            ' is remembered, so a caller that needs the result several times should keep the
            ' response it gets here.
            Return MyBase.Channel.GetMessaggiPredefinitiChat(request)
        End Function
        
        '''<remarks/>
        Public Function GetChatMsgCommissioneNonLettiConFotoExt(ByVal request As GetChatMsgCommissioneNonLettiConFotoExtRequest) As GetChatMsgCommissioneNonLettiConFotoExtResponse Implements ServiceSoap.GetChatMsgCommissioneNonLettiConFotoExt
            ' A reply that arrives after the operation timeout is discarded and the call throws
            ' TimeoutException, so a slow service yields no response object even though the data
            ' may have been sent.
            Return MyBase.Channel.GetChatMsgCommissioneNonLettiConFotoExt(request)
        End Function
        
        '''<remarks/>
        Public Function GetChatAllMsgCommissioneCandidato(ByVal request As GetChatAllMsgCommissioneCandidatoRequest) As GetChatAllMsgCommissioneCandidatoResponse Implements ServiceSoap.GetChatAllMsgCommissioneCandidato
            ' Goes through the same proxy as the other operations of this client, so a
            ' CommunicationException from any earlier call that faulted the channel also stops
            ' this one until the client is rebuilt.
            Return MyBase.Channel.GetChatAllMsgCommissioneCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function TestDownload(ByVal request As TestDownloadRequest) As TestDownloadResponse Implements ServiceSoap.TestDownload
            ' The duration of this call depends on the reply size and the link speed; for a
            ' 1,000,000-byte reply received over a 1,000,000-bit-per-second link, transfer alone
            ' takes about eight seconds of the SendTimeout budget.
            Return MyBase.Channel.TestDownload(request)
        End Function
        
        '''<remarks/>
        Public Function TestUpload(ByVal request As TestUploadRequest) As TestUploadResponse Implements ServiceSoap.TestUpload
            ' Here the request body is the part that grows, so the limit that matters is the
            ' receive quota configured on the service, not the quota of the binding passed to this
            ' client.
            Return MyBase.Channel.TestUpload(request)
        End Function
        
        '''<remarks/>
        Public Function InvioAllegatoTestConnessione(ByVal request As InvioAllegatoTestConnessioneRequest) As InvioAllegatoTestConnessioneResponse Implements ServiceSoap.InvioAllegatoTestConnessione
            ' Forwards unchanged; the Action header InvioAllegatoTestConnessione is what lets the
            ' service tell this send apart from SendAllegatoAccettazione, even though both pass
            ' through the same channel.
            Return MyBase.Channel.InvioAllegatoTestConnessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetFotoTestConnessione(ByVal request As GetFotoTestConnessioneRequest) As GetFotoTestConnessioneResponse Implements ServiceSoap.GetFotoTestConnessione
            ' The reply is fully buffered before deserialization, so a reply near the client's
            ' size quota needs memory for both the raw message and the objects built from it while
            ' this call runs.
            Return MyBase.Channel.GetFotoTestConnessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetAudioTestConnessione(ByVal request As GetAudioTestConnessioneRequest) As GetAudioTestConnessioneResponse Implements ServiceSoap.GetAudioTestConnessione
            ' Like the other operations that may return media, a reply larger than
            ' MaxReceivedMessageSize ends in an exception, and the size of the reply is not known
            ' before it starts to arrive.
            Return MyBase.Channel.GetAudioTestConnessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetImgAudioWaveTestConnessione(ByVal request As GetImgAudioWaveTestConnessioneRequest) As GetImgAudioWaveTestConnessioneResponse Implements ServiceSoap.GetImgAudioWaveTestConnessione
            ' Blocks until the service answers; while it waits, no other call can be made on this
            ' thread, so code that polls several of these status operations in sequence adds their
            ' round trips together.
            Return MyBase.Channel.GetImgAudioWaveTestConnessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetLogTestConnessione(ByVal request As GetLogTestConnessioneRequest) As GetLogTestConnessioneResponse Implements ServiceSoap.GetLogTestConnessione
            ' The operation's result is whatever the service puts into the response message; an
            ' empty reply is passed back as a response object with empty members rather than as an
            ' exception.
            Return MyBase.Channel.GetLogTestConnessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetStatoTestConnessioneExt(ByVal request As GetStatoTestConnessioneExtRequest) As GetStatoTestConnessioneExtResponse Implements ServiceSoap.GetStatoTestConnessioneExt
            ' Uses the same binding, address and proxy as every other member; if the endpoint must
            ' change, a new ServiceSoapClient has to be created, since this instance is tied to
            ' the address given at construction.
            Return MyBase.Channel.GetStatoTestConnessioneExt(request)
        End Function
        
        '''<remarks/>
        Public Function GetPunteggioCandidati(ByVal request As GetPunteggioCandidatiRequest) As GetPunteggioCandidatiResponse Implements ServiceSoap.GetPunteggioCandidati
            ' Forwarded over the shared channel; a SOAP fault here reports a problem found by the
            ' service and leaves the client usable, unlike a transport failure, which faults the
            ' channel.
            Return MyBase.Channel.GetPunteggioCandidati(request)
        End Function
        
        '''<remarks/>
        Public Function GetCandidatoPunteggio(ByVal request As GetCandidatoPunteggioRequest) As GetCandidatoPunteggioResponse Implements ServiceSoap.GetCandidatoPunteggio
            ' This call and GetPunteggioCandidati are separate operations with separate Action
            ' headers, so each must stay listed on the interface with its own message types for
            ' the service to accept it.
            Return MyBase.Channel.GetCandidatoPunteggio(request)
        End Function
        
        '''<remarks/>
        Public Function SetValidazioneCandidato(ByVal request As SetValidazioneCandidatoRequest) As SetValidazioneCandidatoResponse Implements ServiceSoap.SetValidazioneCandidato
            ' A timeout does not say whether the change was applied on the service before the
            ' reply was lost; because this method never retries, the caller must decide whether to
            ' send it again.
            Return MyBase.Channel.SetValidazioneCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function SetValidaTuttiCandidati(ByVal request As SetValidaTuttiCandidatiRequest) As SetValidaTuttiCandidatiResponse Implements ServiceSoap.SetValidaTuttiCandidati
            ' Like SetValidazioneCandidato it returns only after the service replies, so the
            ' caller learns of success or failure only through the response or an exception.
            Return MyBase.Channel.SetValidaTuttiCandidati(request)
        End Function
        
        '''<remarks/>
        Public Function CheckValidati(ByVal request As CheckValidatiRequest) As CheckValidatiResponse Implements ServiceSoap.CheckValidati
            ' The answer comes from the service at the moment of the call; nothing kept by this
            ' client could make it stale, but a value read here may change before the caller acts
            ' on it.
            Return MyBase.Channel.CheckValidati(request)
        End Function
        
        '''<remarks/>
        Public Function SendResultToCPOAM(ByVal request As SendResultToCPOAMRequest) As SendResultToCPOAMResponse Implements ServiceSoap.SendResultToCPOAM
            ' The wrapper adds nothing to the request, so whatever data the service needs for this
            ' operation must be set on the request object before the call is made.
            Return MyBase.Channel.SendResultToCPOAM(request)
        End Function
        
        '''<remarks/>
        Public Function SendResultToGEAM(ByVal request As SendResultToGEAMRequest) As SendResultToGEAMResponse Implements ServiceSoap.SendResultToGEAM
            ' Same forwarding as SendResultToCPOAM under its own Action string; both share this
            ' client's timeout, so a slow reply to either throws TimeoutException after the same
            ' interval.
            Return MyBase.Channel.SendResultToGEAM(request)
        End Function
        
        '''<remarks/>
        Public Function SendResultToOCF(ByVal request As SendResultToOCFRequest) As SendResultToOCFResponse Implements ServiceSoap.SendResultToOCF
            ' If the call fails with a CommunicationException, the request may or may not have
            ' reached the service; since no retry happens here, repeating it is the caller's
            ' choice.
            Return MyBase.Channel.SendResultToOCF(request)
        End Function
        
        '''<remarks/>
        Public Function SendPecRisultatoCandidato(ByVal request As SendPecRisultatoCandidatoRequest) As SendPecRisultatoCandidatoResponse Implements ServiceSoap.SendPecRisultatoCandidato
            ' The call returns once the service has answered, so any delay in the work the service
            ' does before replying is added directly to the time this thread is blocked.
            Return MyBase.Channel.SendPecRisultatoCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetDtRisultati(ByVal request As GetDtRisultatiRequest) As GetDtRisultatiResponse Implements ServiceSoap.GetDtRisultati
            ' The reply can grow with the amount of data the service returns, so it is bound by
            ' the same MaxReceivedMessageSize as every other reply of this client; a larger quota
            ' on the binding is the only setting here that admits it.
            Return MyBase.Channel.GetDtRisultati(request)
        End Function
        
        '''<remarks/>
        Public Function GetDtPrenotati(ByVal request As GetDtPrenotatiRequest) As GetDtPrenotatiResponse Implements ServiceSoap.GetDtPrenotati
            ' Forwarded unchanged; every operation of this client shares one binding, so raising
            ' its limits for a large reply here also raises them for every other call.
            Return MyBase.Channel.GetDtPrenotati(request)
        End Function
        
        '''<remarks/>
        Public Function GetDtPartecipanti(ByVal request As GetDtPartecipantiRequest) As GetDtPartecipantiResponse Implements ServiceSoap.GetDtPartecipanti
            ' Goes through the shared proxy; the response is deserialized by XmlSerializer using
            ' the response type's mapping, so a reply shaped differently from that mapping leaves
            ' the corresponding members unset.
            Return MyBase.Channel.GetDtPartecipanti(request)
        End Function
        
        '''<remarks/>
        Public Function EsportaQuestionarioCandidato(ByVal request As EsportaQuestionarioCandidatoRequest) As EsportaQuestionarioCandidatoResponse Implements ServiceSoap.EsportaQuestionarioCandidato
            ' Exports run on the service; this method only waits for the reply, and with the
            ' one-minute default SendTimeout a service that takes longer than 60 seconds to answer
            ' makes the call throw.
            Return MyBase.Channel.EsportaQuestionarioCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function EsportaLogCandidato(ByVal request As EsportaLogCandidatoRequest) As EsportaLogCandidatoResponse Implements ServiceSoap.EsportaLogCandidato
            ' Shares the same path as EsportaQuestionarioCandidato: one request message, one reply
            ' message, with a FaultException for a service-side fault and a CommunicationException
            ' for a broken connection.
            Return MyBase.Channel.EsportaLogCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function EsportaChatCandidato(ByVal request As EsportaChatCandidatoRequest) As EsportaChatCandidatoResponse Implements ServiceSoap.EsportaChatCandidato
            ' The reply is bounded by the receive quota like every other here; a reply above it
            ' fails while arriving and no partial response is passed back.
            Return MyBase.Channel.EsportaChatCandidato(request)
        End Function
        
        '''<remarks/>
        Public Function GetNumeroDataSessione(ByVal request As GetNumeroDataSessioneRequest) As GetNumeroDataSessioneResponse Implements ServiceSoap.GetNumeroDataSessione
            ' Each call reaches the server afresh; this client keeps no copy of earlier answers,
            ' so callers that need the value repeatedly should hold on to the response.
            Return MyBase.Channel.GetNumeroDataSessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetTipiEsame(ByVal request As GetTipiEsameRequest) As GetTipiEsameResponse Implements ServiceSoap.GetTipiEsame
            ' The Action header GetTipiEsame selects the handler on the service; if that string
            ' ever changes on the service, this call fails until the attribute on the interface is
            ' changed to match.
            Return MyBase.Channel.GetTipiEsame(request)
        End Function
        
        '''<remarks/>
        Public Function GetValoreImpostazione(ByVal request As GetValoreImpostazioneRequest) As GetValoreImpostazioneResponse Implements ServiceSoap.GetValoreImpostazione
            ' Returns exactly what the service sent; this wrapper neither supplies a default nor
            ' checks for an empty value when the service returns none.
            Return MyBase.Channel.GetValoreImpostazione(request)
        End Function
        
        '''<remarks/>
        Public Function SetValoreImpostazione(ByVal request As SetValoreImpostazioneRequest) As SetValoreImpostazioneResponse Implements ServiceSoap.SetValoreImpostazione
            ' Pairs with GetValoreImpostazione but is its own operation; a value written here can
            ' be read back only through a separate call, since nothing is cached between them.
            Return MyBase.Channel.SetValoreImpostazione(request)
        End Function
        
        '''<remarks/>
        Public Function BackupDeleteDataBase(ByVal request As BackupDeleteDataBaseRequest) As BackupDeleteDataBaseResponse Implements ServiceSoap.BackupDeleteDataBase
            ' The call blocks until the service finishes and replies, so its duration depends
            ' entirely on the service's work; operations that take long need a SendTimeout long
            ' enough to cover them or the call throws.
            Return MyBase.Channel.BackupDeleteDataBase(request)
        End Function
        
        '''<remarks/>
        Public Function GetStoricoSessioni(ByVal request As GetStoricoSessioniRequest) As GetStoricoSessioniResponse Implements ServiceSoap.GetStoricoSessioni
            ' Forwarded over the shared channel; the reply's size depends on how much data the
            ' service returns, and it is limited by the same quota as every other reply.
            Return MyBase.Channel.GetStoricoSessioni(request)
        End Function
        
        '''<remarks/>
        Public Function GetStoricoCandidatiXSessione(ByVal request As GetStoricoCandidatiXSessioneRequest) As GetStoricoCandidatiXSessioneResponse Implements ServiceSoap.GetStoricoCandidatiXSessione
            ' Like GetStoricoSessioni it goes straight to the channel; whatever filtering the
            ' request asks for is applied by the service, not here.
            Return MyBase.Channel.GetStoricoCandidatiXSessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetRicercaCandidatiXSessione(ByVal request As GetRicercaCandidatiXSessioneRequest) As GetRicercaCandidatiXSessioneResponse Implements ServiceSoap.GetRicercaCandidatiXSessione
            ' The request object alone carries the criteria; with nothing added by this wrapper,
            ' two calls with equal requests send identical SOAP bodies.
            Return MyBase.Channel.GetRicercaCandidatiXSessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetDomandeRispXSessione(ByVal request As GetDomandeRispXSessioneRequest) As GetDomandeRispXSessioneResponse Implements ServiceSoap.GetDomandeRispXSessione
            ' The reply is buffered in full before being deserialized, so a large reply costs
            ' memory on this side in proportion to its size until the method returns.
            Return MyBase.Channel.GetDomandeRispXSessione(request)
        End Function
        
        '''<remarks/>
        Public Function GetElencoDbAttivi(ByVal request As GetElencoDbAttiviRequest) As GetElencoDbAttiviResponse Implements ServiceSoap.GetElencoDbAttivi
            ' Blocks the calling thread until the service answers and then hands back the
            ' deserialized response; a transport error instead faults the client for all later
            ' calls.
            Return MyBase.Channel.GetElencoDbAttivi(request)
        End Function
        
        '''<remarks/>
        Public Function GetStatistiche(ByVal request As GetStatisticheRequest) As GetStatisticheResponse Implements ServiceSoap.GetStatistiche
            ' The result is computed on the service side; this method only waits for it, and the
            ' wait counts against the operation timeout shared by every call of this client.
            Return MyBase.Channel.GetStatistiche(request)
        End Function
        
        '''<remarks/>
        Public Function SendElencoCandidati(ByVal request As SendElencoCandidatiRequest) As SendElencoCandidatiResponse Implements ServiceSoap.SendElencoCandidati
            ' Here the request carries the data, so its size is limited by the service's receive
            ' quota, and a request above that limit makes the call throw instead of returning a
            ' response.
            Return MyBase.Channel.SendElencoCandidati(request)
        End Function
        
        '''<remarks/>
        Public Function test(ByVal request As testRequest) As testResponse Implements ServiceSoap.test
            ' Follows the same path as every other member: serialize the request, send it under
            ' the test Action, wait within the SendTimeout, and deserialize the reply or throw on
            ' a fault or a broken connection.
            Return MyBase.Channel.test(request)
        End Function
    End Class
End Namespace
