' Defines the SOAP message contracts that a System.ServiceModel client exchanges with the exam
' service. The operations cover session number and date, candidate scores, candidate photo and
' audio uploads, and the candidate audio, photo and log lists. Each Request class's public fields
' become the outgoing message, and each Response class is filled from the reply. Every contract is
' wrapped, so its body members sit inside one element named by WrapperName in the service
' namespace, in the sequence their Order values give. The Get requests also put a myHeader value
' in the SOAP header, while the three Send requests carry body members only.
Namespace EsameOnline.ServiceReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNumeroDataSessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetNumeroDataSessioneRequest
        
        ''' <summary>
        ''' Goes into the SOAP header, not the wrapped body, so it takes no part in the body Order
        ''' sequence. What the header holds depends entirely on the myHeader type.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        ''' <summary>
        ''' Order fixes the element's position inside the wrapper: wsToken first, NumeroSessione
        ''' second, DataOraSessione third. The XML must line up with the service's own contract, so
        ''' renumbering or renaming a member changes what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' Sent as a String rather than a number, so any formatting or validation of the session
        ''' number is left to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public NumeroSessione As String
        
        ''' <summary>
        ''' Also a plain String. Nothing here parses or checks the date and time, so whatever text
        ''' the caller sets is sent as it stands.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public DataOraSessione As String
        
        ''' <summary>
        ''' Lets the serializer create an empty instance before it fills the fields. Until then
        ''' every field is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters share the field names, so the Me. prefix is what makes each line assign the
        ''' field instead of the parameter to itself. The argument order matches the header followed
        ''' by body Orders 0 to 2.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal NumeroSessione As String, ByVal DataOraSessione As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.NumeroSessione = NumeroSessione
            Me.DataOraSessione = DataOraSessione
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNumeroDataSessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetNumeroDataSessioneResponse
        
        ''' <summary>
        ''' The Integer result always sits at Order 0, ahead of the returned fields. An instance
        ''' built with the parameterless constructor starts at 0, so an unfilled instance cannot be
        ''' told apart from a reply that returned 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetNumeroDataSessioneResult As Integer
        
        ''' <summary>
        ''' These are separate fields from the request's NumeroSessione and DataOraSessione. Reading
        ''' them gives the values in the reply, not the ones that were sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public NumeroSessione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public DataOraSessione As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result and both strings in their body Order. It is mainly useful for
        ''' building a response by hand, for example in a test.
        ''' </summary>
        Public Sub New(ByVal GetNumeroDataSessioneResult As Integer, ByVal NumeroSessione As String, ByVal DataOraSessione As String)
            MyBase.New
            Me.GetNumeroDataSessioneResult = GetNumeroDataSessioneResult
            Me.NumeroSessione = NumeroSessione
            Me.DataOraSessione = DataOraSessione
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPunteggioCandidati", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetPunteggioCandidatiRequest
        
        ''' <summary>
        ''' Same header member as the other Get requests. It travels outside the wrapped body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' The commission client address travels as a free-form String at Order 1. No format check
        ''' is made here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' All candidates travel in this single String. Nothing in this class splits or counts its
        ''' contents, so how entries are packed inside it is up to the code that builds the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ElencoCandidati As String
        
        ''' <summary>
        ''' Both counts are plain Integers set by the caller, with no check against ElencoCandidati.
        ''' Zero or negative values are sent as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public NumeroCandidatiPromossi As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public NumeroCandidatiBocciati As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header first and then the five body members in Order 0 to 4, so positional
        ''' calls must keep that sequence.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ElencoCandidati As String, ByVal NumeroCandidatiPromossi As Integer, ByVal NumeroCandidatiBocciati As Integer)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ElencoCandidati = ElencoCandidati
            Me.NumeroCandidatiPromossi = NumeroCandidatiPromossi
            Me.NumeroCandidatiBocciati = NumeroCandidatiBocciati
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPunteggioCandidatiResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetPunteggioCandidatiResponse
        
        ''' <summary>
        ''' Integer outcome of the scoring call, placed at Order 0 ahead of the returned list and
        ''' counts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetPunteggioCandidatiResult As Integer
        
        ''' <summary>
        ''' The Order values here are not the request's. For example, ElencoCandidati is Order 2 in
        ''' the request but Order 1 here, and the two counts move from 3 and 4 to 2 and 3. This is
        ''' because the response has the result at 0 and no wsToken or IpClientCommissione.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ElencoCandidati As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public NumeroCandidatiPromossi As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public NumeroCandidatiBocciati As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result, list and both counts in body Order. Every count defaults to 0 when
        ''' the parameterless constructor is used instead.
        ''' </summary>
        Public Sub New(ByVal GetPunteggioCandidatiResult As Integer, ByVal ElencoCandidati As String, ByVal NumeroCandidatiPromossi As Integer, ByVal NumeroCandidatiBocciati As Integer)
            MyBase.New
            Me.GetPunteggioCandidatiResult = GetPunteggioCandidatiResult
            Me.ElencoCandidati = ElencoCandidati
            Me.NumeroCandidatiPromossi = NumeroCandidatiPromossi
            Me.NumeroCandidatiBocciati = NumeroCandidatiBocciati
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCandidatoPunteggio", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetCandidatoPunteggioRequest
        
        ''' <summary>
        ''' Header member again. This request is one of those that carry both the header and
        ''' IpClientCommissione.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' Same free-form commission client String as in the scoring request, also at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ElencoCandidati As String
        
        ''' <summary>
        ''' Added after ElencoCandidati at Order 3. The response returns TokenCandidato one position
        ''' earlier, at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public TokenCandidato As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order follows the header and then body Orders 0 to 3. All four body values
        ''' are Strings, so swapped arguments still compile and send the wrong data.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ElencoCandidati As String, ByVal TokenCandidato As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ElencoCandidati = ElencoCandidati
            Me.TokenCandidato = TokenCandidato
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCandidatoPunteggioResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetCandidatoPunteggioResponse
        
        ''' <summary>
        ''' Integer outcome for the single-candidate score lookup.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetCandidatoPunteggioResult As Integer
        
        ''' <summary>
        ''' The reply's copy of the list, which can differ from the one sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ElencoCandidati As String
        
        ''' <summary>
        ''' The reply's TokenCandidato at Order 2, read separately from the request field of the
        ''' same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public TokenCandidato As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result, list and candidate token in their body Order.
        ''' </summary>
        Public Sub New(ByVal GetCandidatoPunteggioResult As Integer, ByVal ElencoCandidati As String, ByVal TokenCandidato As String)
            MyBase.New
            Me.GetCandidatoPunteggioResult = GetCandidatoPunteggioResult
            Me.ElencoCandidati = ElencoCandidati
            Me.TokenCandidato = TokenCandidato
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendFotoCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class SendFotoCandidatoRequest
        
        ''' <summary>
        ''' Unlike the Get requests, this class has no MessageHeader field, so no myHeader is sent
        ''' with a photo upload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' ClientToken takes Order 1, the position IpClientCommissione holds in the Get requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' With base64Binary, the bytes are written as one base64 text element. A photo of n bytes
        ''' takes about 4n/3 characters on the wire, so 3000 bytes become 4000 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public Foto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so Me.Foto keeps the caller's array rather than a copy.
        ''' Changing that array before the message is sent changes the bytes that go out.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal ClientToken As String, ByVal Foto() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.ClientToken = ClientToken
            Me.Foto = Foto
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendFotoCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class SendFotoCandidatoResponse
        
        ''' <summary>
        ''' The only body member of the reply is the Integer outcome of the upload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendFotoCandidatoResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single result field and nothing else.
        ''' </summary>
        Public Sub New(ByVal SendFotoCandidatoResult As Integer)
            MyBase.New
            Me.SendFotoCandidatoResult = SendFotoCandidatoResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendFotoExternalCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class SendFotoExternalCandidatoRequest
        
        ''' <summary>
        ''' Same three members and Orders as SendFotoCandidatoRequest. Only the wrapper name
        ''' differs, so that element name is what separates the two operations in the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' ClientToken again at Order 1, with no header member alongside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' Base64 text on the wire like the other photo upload, with the same roughly four-thirds
        ''' growth in size.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public Foto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As in the other photo request, Foto stores the caller's array reference. Later edits to
        ''' that array show up in what is sent.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal ClientToken As String, ByVal Foto() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.ClientToken = ClientToken
            Me.Foto = Foto
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendFotoExternalCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class SendFotoExternalCandidatoResponse
        
        ''' <summary>
        ''' Integer outcome for the external photo upload, the only member of this reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendFotoExternalCandidatoResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single result field.
        ''' </summary>
        Public Sub New(ByVal SendFotoExternalCandidatoResult As Integer)
            MyBase.New
            Me.SendFotoExternalCandidatoResult = SendFotoExternalCandidatoResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendAudioCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class SendAudioCandidatoRequest
        
        ''' <summary>
        ''' Audio uploads, like photo uploads, carry no header member. wsToken leads the body at
        ''' Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' ClientToken at Order 1 matches the photo requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' The recorded audio bytes, written as base64 text at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public Audio() As Byte
        
        ''' <summary>
        ''' The attributes here are listed in the opposite sequence from the other fields, which has
        ''' no effect. Order 3 alone places bImageWave after Audio, and it is base64 text too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"), _
            System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>
        Public bImageWave() As Byte

        ''' <summary>
        ''' The only non-binary payload of the upload, a plain String at Order 4 and therefore the
        ''' last element in the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>
        Public waveValues As String

        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes two byte arrays and three Strings. Both arrays are stored by reference, so the
        ''' caller must not reuse Audio or bImageWave buffers before the send finishes.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal ClientToken As String, ByVal Audio() As Byte, ByVal bImageWave() As Byte, ByVal waveValues As String)
            MyBase.New
            Me.wsToken = wsToken
            Me.ClientToken = ClientToken
            Me.Audio = Audio
            Me.bImageWave = bImageWave
            Me.waveValues = waveValues
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendAudioCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class SendAudioCandidatoResponse
        
        ''' <summary>
        ''' Integer outcome for the audio upload, the only member of this reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendAudioCandidatoResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single result field.
        ''' </summary>
        Public Sub New(ByVal SendAudioCandidatoResult As Integer)
            MyBase.New
            Me.SendAudioCandidatoResult = SendAudioCandidatoResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoAudioCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetElencoAudioCandidatoRequest
        
        ''' <summary>
        ''' List requests carry the header again, unlike the uploads.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' Commission client String at Order 1, the same as in the scoring requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' ClientToken sits at Order 2 here, one later than in the uploads, because
        ''' IpClientCommissione precedes it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' The list travels as bytes in base64, not as an XML string. Any text must be encoded to
        ''' bytes by the caller before it is set here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public xmlElencoAudio() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header and then the four body members in Order 0 to 3. The byte array is
        ''' stored by reference.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal xmlElencoAudio() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.xmlElencoAudio = xmlElencoAudio
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoAudioCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetElencoAudioCandidatoResponse
        
        ''' <summary>
        ''' Integer outcome for the audio list request, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetElencoAudioCandidatoResult As Integer
        
        ''' <summary>
        ''' The reply's own xmlElencoAudio bytes at Order 1. The request's bytes are not reused.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public xmlElencoAudio() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result and the returned byte array.
        ''' </summary>
        Public Sub New(ByVal GetElencoAudioCandidatoResult As Integer, ByVal xmlElencoAudio() As Byte)
            MyBase.New
            Me.GetElencoAudioCandidatoResult = GetElencoAudioCandidatoResult
            Me.xmlElencoAudio = xmlElencoAudio
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoFotoCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetElencoFotoCandidatoRequest
        
        ''' <summary>
        ''' Same header member as the audio list request. The two list requests have identical
        ''' shapes apart from their names.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' Commission client String at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' ClientToken at Order 2, after IpClientCommissione.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' The photo list bytes go as base64 at Order 3. Whatever is set here, including an empty
        ''' array, is sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public xmlElencoFoto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order mirrors the audio list constructor. xmlElencoFoto keeps the caller's
        ''' array reference.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal xmlElencoFoto() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.xmlElencoFoto = xmlElencoFoto
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoFotoCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetElencoFotoCandidatoResponse
        
        ''' <summary>
        ''' Integer outcome for the photo list request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetElencoFotoCandidatoResult As Integer
        
        ''' <summary>
        ''' The returned photo list bytes, decoded from base64 into a new array on the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public xmlElencoFoto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result and the returned byte array.
        ''' </summary>
        Public Sub New(ByVal GetElencoFotoCandidatoResult As Integer, ByVal xmlElencoFoto() As Byte)
            MyBase.New
            Me.GetElencoFotoCandidatoResult = GetElencoFotoCandidatoResult
            Me.xmlElencoFoto = xmlElencoFoto
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoLogCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetElencoLogCandidatoRequest
        
        ''' <summary>
        ''' The log list request follows the same header-plus-body pattern as the audio and photo
        ''' lists.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' Commission client String at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' ClientToken at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' The log list bytes go as base64 at Order 3, in the same place as xmlElencoAudio and
        ''' xmlElencoFoto in the other list requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public xmlElencoLog() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header and then wsToken, IpClientCommissione, ClientToken and xmlElencoLog in
        ''' body Order. The array is stored by reference, like the other byte fields.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal xmlElencoLog() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.xmlElencoLog = xmlElencoLog
        End Sub
    End Class
    
End Namespace
