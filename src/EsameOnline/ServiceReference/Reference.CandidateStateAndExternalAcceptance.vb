' Declares the SOAP message contracts a WCF client uses for several service operations, one class
' per request or response message. A request class holds the values sent to the service, split
' between the myHeader SOAP header and ordered body elements; its matching response class holds an
' Integer result at order 0 followed by the values the service sends back. WCF builds the outgoing
' envelope from a request instance's fields and fills a response instance from the reply, so
' wrapper names, element names, orders and the namespace must match what the service expects. Byte
' arrays travel as base64 text and nullable dates as nil-able elements.
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace EsameOnline.ServiceReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLogTestConnessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetLogTestConnessioneResponse
        
        ''' <summary>
        ''' The Integer result sits first in the wrapped response body (Order 0), ahead of the
        ''' returned log bytes; its meaning is defined by the service, not by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetLogTestConnessioneResult As Integer
        
        ''' <summary>
        ''' DataType base64Binary makes the XML serializer write the byte array as base64 text, so
        ''' the payload grows by about a third: a 30,000-byte log arrives as 40,000 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public LogFile() As Byte
        
        ''' <summary>
        ''' Lets the serializer create an empty instance and then set each field from the reply;
        ''' removing it would stop the response from being read back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors the body Order values. The array is stored by reference, so
        ''' later changes to the caller's LogFile array show up in this message.
        ''' </summary>
        Public Sub New(ByVal GetLogTestConnessioneResult As Integer, ByVal LogFile() As Byte)
            MyBase.New
            Me.GetLogTestConnessioneResult = GetLogTestConnessioneResult
            Me.LogFile = LogFile
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetStatoCandidatoRequest
        
        ''' <summary>
        ''' MessageHeader places myHeader in the SOAP header block rather than inside the
        ''' GetStatoCandidato wrapper element, so it travels apart from the ordered body members
        ''' below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        ''' <summary>
        ''' Body members are written inside the wrapper element in ascending Order: here wsToken (0)
        ''' comes first and AudioLastValue (6) last. Changing an Order value reorders the XML and
        ''' can break matching on the service side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' This string is carried as a plain element next to wsToken. It is sent as given, and the
        ''' class applies no format check to it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' Booleans are written as xs:boolean text (true or false). The response carries elements
        ''' with the same names, so the service can report its own values back for these settings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public ChatEnabled As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public VideoRecEnabled As Boolean
        
        ''' <summary>
        ''' The photo bytes are base64-encoded inside the body element; a 3-byte chunk becomes 4
        ''' characters, so a 60,000-byte image adds 80,000 characters to the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Foto() As Byte
        
        ''' <summary>
        ''' The last body element (Order 6); an Integer value type, so it is always sent, and 0 goes
        ''' out when it is not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=6)>  _
        Public AudioLastValue As Integer
        
        ''' <summary>
        ''' Parameterless form used by the serializer; it leaves the header and all reference fields
        ''' as Nothing and the value fields at False or 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns every field in one step, header first and then the body members in their Order
        ''' sequence, so a call site can build the whole message in a single expression.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal ChatEnabled As Boolean, ByVal VideoRecEnabled As Boolean, ByVal Foto() As Byte, ByVal AudioLastValue As Integer)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.ChatEnabled = ChatEnabled
            Me.VideoRecEnabled = VideoRecEnabled
            ' Foto is kept by reference, so the caller should not reuse or clear the array until
            ' the message has been sent.
            Me.Foto = Foto
            Me.AudioLastValue = AudioLastValue
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetStatoCandidatoResponse
        
        ''' <summary>
        ''' Order 0 is the operation result; the echoed settings, photo and audio value follow at
        ''' Orders 1 to 4, which differ from the request's numbering because the response has no
        ''' wsToken, IP or ClientToken elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetStatoCandidatoResult As Integer
        
        ''' <summary>
        ''' Same element name and namespace as in the request, but read from the response wrapper,
        ''' so this holds the value the service returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ChatEnabled As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public VideoRecEnabled As Boolean
        
        ''' <summary>
        ''' Base64 text in the reply is decoded back into raw bytes when the response is
        ''' deserialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Foto() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public AudioLastValue As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The full constructor follows the response's body order; the client normally gets this
        ''' object from deserialization rather than by calling it.
        ''' </summary>
        Public Sub New(ByVal GetStatoCandidatoResult As Integer, ByVal ChatEnabled As Boolean, ByVal VideoRecEnabled As Boolean, ByVal Foto() As Byte, ByVal AudioLastValue As Integer)
            MyBase.New
            Me.GetStatoCandidatoResult = GetStatoCandidatoResult
            Me.ChatEnabled = ChatEnabled
            Me.VideoRecEnabled = VideoRecEnabled
            Me.Foto = Foto
            Me.AudioLastValue = AudioLastValue
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTipiEsame", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetTipiEsameRequest
        
        ''' <summary>
        ''' Header part of the GetTipiEsame request, kept separate from the three body elements that
        ''' follow.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' tipiEsame goes out in the request and comes back under the same name in
        ''' GetTipiEsameResponse, so the service can return a changed value in place of the one
        ''' sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public tipiEsame As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Header first, then wsToken, IpClientCommissione and tipiEsame in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal tipiEsame As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.tipiEsame = tipiEsame
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTipiEsameResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetTipiEsameResponse
        
        ''' <summary>
        ''' Result code first, as in every response class here, followed by the returned tipiEsame
        ''' string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetTipiEsameResult As Integer
        
        ''' <summary>
        ''' Read from the reply; if the element is missing, the field is left as Nothing after
        ''' deserialization.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public tipiEsame As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result and the returned string; both are plain assignments with no checks.
        ''' </summary>
        Public Sub New(ByVal GetTipiEsameResult As Integer, ByVal tipiEsame As String)
            MyBase.New
            Me.GetTipiEsameResult = GetTipiEsameResult
            Me.tipiEsame = tipiEsame
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMessaggiPredefinitiChat", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetMessaggiPredefinitiChatRequest
        
        ''' <summary>
        ''' SOAP header for GetMessaggiPredefinitiChat, sent outside the body wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' The message data is carried as bytes in base64 form rather than as nested XML elements,
        ''' so its inner content never passes through the contract's element mapping.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlMessaggi() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores all four values; the byte array is shared with the caller rather than copied.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal xmlMessaggi() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.xmlMessaggi = xmlMessaggi
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMessaggiPredefinitiChatResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetMessaggiPredefinitiChatResponse
        
        ''' <summary>
        ''' Integer result at Order 0, before the returned message bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetMessaggiPredefinitiChatResult As Integer
        
        ''' <summary>
        ''' Same element name as in the request; the service fills it in the reply and it is decoded
        ''' from base64 on receipt.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlMessaggi() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Result then bytes, matching Orders 0 and 1.
        ''' </summary>
        Public Sub New(ByVal GetMessaggiPredefinitiChatResult As Integer, ByVal xmlMessaggi() As Byte)
            MyBase.New
            Me.GetMessaggiPredefinitiChatResult = GetMessaggiPredefinitiChatResult
            Me.xmlMessaggi = xmlMessaggi
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUltimaFotoTuttiCandidatiByteArray", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetUltimaFotoTuttiCandidatiByteArrayRequest
        
        ''' <summary>
        ''' Header for GetUltimaFotoTuttiCandidatiByteArray, written in the SOAP header block.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' Opaque byte payload written as base64; the contract does not look inside it, so any
        ''' structure within it is handled by the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public cJsonData() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Header, token, IP string and payload in that order; the payload array is kept by
        ''' reference.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal cJsonData() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.cJsonData = cJsonData
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUltimaFotoTuttiCandidatiByteArrayResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetUltimaFotoTuttiCandidatiByteArrayResponse
        
        ''' <summary>
        ''' Result code at Order 0 for the GetUltimaFotoTuttiCandidatiByteArray reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetUltimaFotoTuttiCandidatiByteArrayResult As Integer
        
        ''' <summary>
        ''' Returned payload under the same cJsonData name, decoded from base64 into a new byte
        ''' array when the reply is read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public cJsonData() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the response from a result code and payload bytes.
        ''' </summary>
        Public Sub New(ByVal GetUltimaFotoTuttiCandidatiByteArrayResult As Integer, ByVal cJsonData() As Byte)
            MyBase.New
            Me.GetUltimaFotoTuttiCandidatiByteArrayResult = GetUltimaFotoTuttiCandidatiByteArrayResult
            Me.cJsonData = cJsonData
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginAccettazioneExternal", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class LoginAccettazioneExternalRequest
        
        ''' <summary>
        ''' Unlike the other request classes in this namespace, LoginAccettazioneExternalRequest
        ''' declares no myHeader field, so no custom SOAP header is sent with it; wsToken is its
        ''' first body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public Username As String
        
        ''' <summary>
        ''' The password is carried as a plain string element in the SOAP body, in the same message
        ''' as the username.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public Password As String
        
        ''' <summary>
        ''' Candidate photo bytes at Order 3, base64-encoded between the credentials and
        ''' ClientToken.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FotoCandidato() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public ClientToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=5)>  _
        Public NominativoCandidato As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows Orders 0 to 5; no header parameter exists for this operation.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal Username As String, ByVal Password As String, ByVal FotoCandidato() As Byte, ByVal ClientToken As String, ByVal NominativoCandidato As String)
            MyBase.New
            Me.wsToken = wsToken
            Me.Username = Username
            Me.Password = Password
            Me.FotoCandidato = FotoCandidato
            Me.ClientToken = ClientToken
            Me.NominativoCandidato = NominativoCandidato
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginAccettazioneExternalResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class LoginAccettazioneExternalResponse
        
        ''' <summary>
        ''' Login result at Order 0; its values are set by the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public LoginAccettazioneExternalResult As Integer
        
        ''' <summary>
        ''' NominativoCandidato appears in both the request and the response, so the service can
        ''' return the value it holds for the candidate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public NominativoCandidato As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Result then name, matching the response body order.
        ''' </summary>
        Public Sub New(ByVal LoginAccettazioneExternalResult As Integer, ByVal NominativoCandidato As String)
            MyBase.New
            Me.LoginAccettazioneExternalResult = LoginAccettazioneExternalResult
            Me.NominativoCandidato = NominativoCandidato
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTimeFotoAccettazioneCandidatoExternal", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetTimeFotoAccettazioneCandidatoExternalRequest
        
        ''' <summary>
        ''' Header for GetTimeFotoAccettazioneCandidatoExternal, outside the body wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' A lowercase token element that is separate from wsToken; element names are
        ''' case-sensitive, so token and Token would not match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public token As String
        
        ''' <summary>
        ''' IsNullable true makes an unset time go out as an empty element marked xsi:nil="true"
        ''' instead of being left out; a value is written as an xs:dateTime string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public time As Global.System.Nullable(Of Date)
        
        ''' <summary>
        ''' Photo bytes at Order 3, after the time element, encoded as base64.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public foto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores header, tokens, nullable time and photo; passing Nothing for time sends a nil
        ''' element.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal token As String, ByVal time As Global.System.Nullable(Of Date), ByVal foto() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.token = token
            Me.time = time
            Me.foto = foto
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTimeFotoAccettazioneCandidatoExternalResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetTimeFotoAccettazioneCandidatoExternalResponse
        
        ''' <summary>
        ''' Result at Order 0, then time at 1 and foto at 2; this differs from the request, where
        ''' time is at 2 and foto at 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetTimeFotoAccettazioneCandidatoExternalResult As Integer
        
        ''' <summary>
        ''' A nil time element in the reply deserializes to a Nullable with no value, so callers
        ''' must check HasValue before reading it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public time As Global.System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public foto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Result, time and photo in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal GetTimeFotoAccettazioneCandidatoExternalResult As Integer, ByVal time As Global.System.Nullable(Of Date), ByVal foto() As Byte)
            MyBase.New
            Me.GetTimeFotoAccettazioneCandidatoExternalResult = GetTimeFotoAccettazioneCandidatoExternalResult
            Me.time = time
            Me.foto = foto
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUltimaFotoCandidatoExternal", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetUltimaFotoCandidatoExternalRequest
        
        ''' <summary>
        ''' Header for GetUltimaFotoCandidatoExternal, sent in the SOAP header block.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public foto() As Byte
        
        ''' <summary>
        ''' Here the photo (Order 2) comes before the nullable time (Order 3), the reverse of the
        ''' GetTimeFotoAccettazioneCandidatoExternal request; a Nothing value is sent as an xsi:nil
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fotoExtTime As Global.System.Nullable(Of Date)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Follows the body order: header, wsToken, token, foto, then fotoExtTime.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal token As String, ByVal foto() As Byte, ByVal fotoExtTime As Global.System.Nullable(Of Date))
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.token = token
            Me.foto = foto
            Me.fotoExtTime = fotoExtTime
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUltimaFotoCandidatoExternalResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Partial Public Class GetUltimaFotoCandidatoExternalResponse
        
        ''' <summary>
        ''' Result code at Order 0, ahead of the photo and its time.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetUltimaFotoCandidatoExternalResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public foto() As Byte
        
        ''' <summary>
        ''' May come back nil; a nil element leaves fotoExtTime without a value rather than at the
        ''' Date default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fotoExtTime As Global.System.Nullable(Of Date)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Result, photo bytes and nullable time, assigned in the same order as the response body.
        ''' </summary>
        Public Sub New(ByVal GetUltimaFotoCandidatoExternalResult As Integer, ByVal foto() As Byte, ByVal fotoExtTime As Global.System.Nullable(Of Date))
            MyBase.New
            Me.GetUltimaFotoCandidatoExternalResult = GetUltimaFotoCandidatoExternalResult
            Me.foto = foto
            Me.fotoExtTime = fotoExtTime
        End Sub
    End Class
    
End Namespace
