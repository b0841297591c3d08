' Defines the SOAP message shapes used to call a remote exam service: one request class per
' outgoing operation and one response class per reply, covering candidate log, audio and photo
' exchange, the candidate list, chat messages, sending results, database backup and session
' history. Each class is a wrapped message contract, so its body fields are serialized inside a
' single element named by WrapperName, in the sequence set by each field's Order. Most request
' classes also carry a myHeader field that travels in the SOAP header rather than in the body.
' Each response class carries an Integer result at Order 0, and some also carry payload arrays.
' The classes hold data only: each constructor just assigns its arguments to the public fields,
' and nothing is validated.
Option Strict On
Option Explicit On


Namespace EsameOnline.ServiceReference
    
    ''' <summary>
    ''' Reply wrapper for the candidate log call. WrapperName and WrapperNamespace must match the
    ''' element the service sends exactly, or the reply will not bind to this class.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoLogCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetElencoLogCandidatoResponse
        
        ''' <summary>
        ''' The integer status comes first in the wrapper. This class never reads or interprets its
        ''' value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetElencoLogCandidatoResult As Integer
        
        ''' <summary>
        ''' With XmlSerializer formatting, base64Binary makes the byte array travel as base64 text
        ''' inside one element, so 3 bytes become 4 characters on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public xmlElencoLog() As Byte
        
        ''' <summary>
        ''' The empty constructor leaves the result at 0 and the array at Nothing, which lets the
        ''' serialization layer create an instance before it fills the fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference without cloning it, so later changes the caller
        ''' makes to that array show up in this object.
        ''' </summary>
        Public Sub New(ByVal GetElencoLogCandidatoResult As Integer, ByVal xmlElencoLog() As Byte)
            MyBase.New
            Me.GetElencoLogCandidatoResult = GetElencoLogCandidatoResult
            Me.xmlElencoLog = xmlElencoLog
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for a candidate's audio. The outgoing request and the reply
    ''' (GetAudioCandidatoResponse) both carry an AudioObject byte array.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAudioCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAudioCandidatoRequest
        
        ''' <summary>
        ''' A MessageHeader field is written into the SOAP header, outside the wrapper element, so
        ''' it takes no part in the body Order sequence that starts at 0 below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        ''' <summary>
        ''' Tokens and the address are plain strings with no format check here. Whatever the caller
        ''' assigns is sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' Order 2 here is ClientToken. In other contracts in this file, the same position holds a
        ''' different field, so check each contract's own order when copying code between them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' The integer id sits between the strings and the binary payload. Its default of 0 is sent
        ''' if the caller never sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public IdAudioObject As Integer
        
        ''' <summary>
        ''' The byte array is sent in the request as well, encoded as base64 text. Passing Nothing
        ''' leaves it empty in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public AudioObject() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the header first and then the body Order. wsToken, IpClientCommissione
        ''' and ClientToken are three String parameters in a row, so swapping two of them still
        ''' compiles but puts each value in the wrong element.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal IdAudioObject As Integer, ByVal AudioObject() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.IdAudioObject = IdAudioObject
            Me.AudioObject = AudioObject
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the audio request. It pairs an integer result with the returned AudioObject bytes.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetAudioCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetAudioCandidatoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetAudioCandidatoResult As Integer
        
        ''' <summary>
        ''' Decoded from base64 back into bytes when the reply is read. It is a different field from
        ''' the request's AudioObject, even though the names match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public AudioObject() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields directly. The array is kept by reference, not copied.
        ''' </summary>
        Public Sub New(ByVal GetAudioCandidatoResult As Integer, ByVal AudioObject() As Byte)
            MyBase.New
            Me.GetAudioCandidatoResult = GetAudioCandidatoResult
            Me.AudioObject = AudioObject
        End Sub
    End Class
    
    ''' <summary>
    ''' Photo request with the same layout as the audio request: header, three strings, an integer
    ''' id at Order 3 and a base64 byte payload at Order 4.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetSingleFotoCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetSingleFotoCandidatoRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public IdFotoObject As Integer
        
        ''' <summary>
        ''' Like AudioObject, this array is sent as base64 text inside the request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public FotoObject() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the audio request constructor, so the same care applies to
        ''' the three adjacent String parameters.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal IdFotoObject As Integer, ByVal FotoObject() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.IdFotoObject = IdFotoObject
            Me.FotoObject = FotoObject
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the single photo request, carrying the integer result and the FotoObject bytes.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetSingleFotoCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetSingleFotoCandidatoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetSingleFotoCandidatoResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public FotoObject() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result and keeps the returned array by reference.
        ''' </summary>
        Public Sub New(ByVal GetSingleFotoCandidatoResult As Integer, ByVal FotoObject() As Byte)
            MyBase.New
            Me.GetSingleFotoCandidatoResult = GetSingleFotoCandidatoResult
            Me.FotoObject = FotoObject
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends the candidate list as a single string field rather than as structured XML elements.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendElencoCandidati", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendElencoCandidatiRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' The JSON text is placed inside an XML element, so the XML writer escapes characters such
        ''' as &lt; and &amp;. The receiving side gets the original text back once the XML is
        ''' parsed. Nothing here checks that the string is valid JSON.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public JsonStringElenco As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The last two parameters are both Strings, so swapping IpClientCommissione and
        ''' JsonStringElenco would compile without error.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal JsonStringElenco As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.JsonStringElenco = JsonStringElenco
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds only an integer result, with no payload.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendElencoCandidatiResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendElencoCandidatiResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendElencoCandidatiResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendElencoCandidatiResult As Integer)
            MyBase.New
            Me.SendElencoCandidatiResult = SendElencoCandidatiResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Chat request. Unlike the audio and photo requests, it has no IpClientCommissione field, so
    ''' ClientToken moves up to Order 1.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetChatAllMsgCommissioneCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetChatAllMsgCommissioneCandidatoRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' A String array is serialized as a sequence of child elements. An empty array and Nothing
        ''' may not look the same on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public Messaggi() As String
        
        ''' <summary>
        ''' Kept as a separate array from Messaggi. Nothing in this class checks that the two arrays
        ''' have the same length or that their positions line up.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public lstMsgSender() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arrays are stored by the reference the caller passes in.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal ClientToken As String, ByVal Messaggi() As String, ByVal lstMsgSender() As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.ClientToken = ClientToken
            Me.Messaggi = Messaggi
            Me.lstMsgSender = lstMsgSender
        End Sub
    End Class
    
    ''' <summary>
    ''' Chat reply that returns the same pair of string arrays next to the integer result.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetChatAllMsgCommissioneCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetChatAllMsgCommissioneCandidatoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetChatAllMsgCommissioneCandidatoResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public Messaggi() As String
        
        ''' <summary>
        ''' As in the request, the sender array is independent of Messaggi. Any pairing by index has
        ''' to be checked by the code that reads it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public lstMsgSender() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result and both array references without checking their lengths.
        ''' </summary>
        Public Sub New(ByVal GetChatAllMsgCommissioneCandidatoResult As Integer, ByVal Messaggi() As String, ByVal lstMsgSender() As String)
            MyBase.New
            Me.GetChatAllMsgCommissioneCandidatoResult = GetChatAllMsgCommissioneCandidatoResult
            Me.Messaggi = Messaggi
            Me.lstMsgSender = lstMsgSender
        End Sub
    End Class
    
    ''' <summary>
    ''' Result submission request. It carries only the header, wsToken and IpClientCommissione. The
    ''' GEAM request has exactly the same fields, and the OCF request adds one more.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendResultToCPOAM", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendResultToCPOAMRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' With only two strings after the header, the argument order is the one thing that
        ''' separates wsToken from IpClientCommissione.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries only an integer result.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendResultToCPOAMResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendResultToCPOAMResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendResultToCPOAMResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendResultToCPOAMResult As Integer)
            MyBase.New
            Me.SendResultToCPOAMResult = SendResultToCPOAMResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as SendResultToCPOAMRequest. Only WrapperName differs, and that is what selects
    ''' the operation on the wire.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendResultToGEAM", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendResultToGEAMRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries only an integer result, laid out the same way as the other
    ''' result-submission replies.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendResultToGEAMResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendResultToGEAMResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendResultToGEAMResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendResultToGEAMResult As Integer)
            MyBase.New
            Me.SendResultToGEAMResult = SendResultToGEAMResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Result submission request that adds a tipoInvioOCF string at Order 2 after the usual token
    ''' and address fields.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendResultToOCF", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendResultToOCFRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' Sent as free text. This class defines no allowed values for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public tipoInvioOCF As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The last three parameters are all Strings, so their order must follow the field Order
        ''' (0, 1, 2).
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal tipoInvioOCF As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.tipoInvioOCF = tipoInvioOCF
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries only an integer result.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendResultToOCFResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SendResultToOCFResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendResultToOCFResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendResultToOCFResult As Integer)
            MyBase.New
            Me.SendResultToOCFResult = SendResultToOCFResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Backup-and-delete request. The order of the attributes in the list has no effect; the
    ''' wrapper name and namespace are what bind the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BackupDeleteDataBase", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BackupDeleteDataBaseRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' Unlike most requests here, the body carries session identifiers instead of
        ''' IpClientCommissione.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public NSessione As String
        
        ''' <summary>
        ''' The date and time are sent as a String, so the caller chooses the format. No date
        ''' parsing or validation takes place in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public DataOraSess As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header comes first, then the three strings in body Order.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal NSessione As String, ByVal DataOraSess As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.NSessione = NSessione
            Me.DataOraSess = DataOraSess
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries only an integer result, with the wrapper name matching the reply element.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BackupDeleteDataBaseResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BackupDeleteDataBaseResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public BackupDeleteDataBaseResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BackupDeleteDataBaseResult As Integer)
            MyBase.New
            Me.BackupDeleteDataBaseResult = BackupDeleteDataBaseResult
        End Sub
    End Class
    
    ''' <summary>
    ''' History request. It declares no MessageHeader field, so this contract adds no custom SOAP
    ''' header, unlike the other requests.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetStoricoSessioni", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetStoricoSessioniRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' Session history is sent as a byte array encoded as base64 text. This class does not read
        ''' the contents.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public xmlStoricoSessioni() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor has no header parameter, matching the contract, which has body members
        ''' only.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal xmlStoricoSessioni() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.xmlStoricoSessioni = xmlStoricoSessioni
        End Sub
    End Class
End Namespace
