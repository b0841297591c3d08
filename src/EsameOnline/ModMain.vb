' Keeps program-wide state in public module fields: user credentials and their encoded forms, an
' exam token, captured images and audio as byte arrays, feature flags, exam durations, a server
' time offset and a heartbeat timeout. It also defines an enum that grades an audio test outcome.
Option Strict On


Namespace EsameOnline
Public Module ModMain

    Public UserName As String
    Public TokenEsame As String
    Public encUsername As String
    Public encPassword As String
    Public Password As String
    Public AccFotoCandidato() As Byte
    Public TempoEsaurito As Boolean = False
    Public DeviceConnected As Boolean = False
    Public ServerDT_Diff As TimeSpan
    Public TimeoutHeartbeat As Integer = 6

    Public AudioWaveEnabled As Boolean = False
    Public ExternalWebcamEnabled As Boolean = False
    Public IdentificazionePreAccettazione As Boolean = False

    Public DurataEsame As Integer
    Public DurataEsameExtra As Integer

    Public AccFotoDocFronte() As Byte
    Public AccFotoDocRetro() As Byte
    Public AccAudioCandidato() As Byte
    Public AccWaveImage() As Byte
    Public AccettazioneAvviata As Boolean = False

    ''' <summary>
    ''' Members carry explicit values from 3 down to -3, so an integer score in that range casts
    ''' straight to a named member, while any other integer has no name.
    ''' </summary>
    Public Enum enDescrTestAudio
        Registrazione_audio_ottima = 3
        Registrazione_audio_buona = 2
        Invio_registrazione_audio_troppo_lenta = 1
        Audio_registrato_correttamente = 0
        Audio_microfono_non_rilevato = -1
        Rilevato_microfono_muto = -2
        Rilevata_voce_troppo_bassa_oppure_parlato_anche_durante_il_test_delle_foto = -3
    End Enum


End Module
End Namespace
