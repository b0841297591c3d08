' Exposes the ANSI Windows multimedia command-string function for sending MCI command text.
Namespace MciInterop
Friend Module MciNative
    Public Declare Ansi Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal command As String, ByVal returnString As String, ByVal returnLength As Int32, ByVal callback As Int32) As Int32
End Module
End Namespace
