' Defines the SOAP message contracts that a WCF client uses to call a set of service operations.
' Each operation has a request class whose fields become the outgoing message and a response class
' whose fields are filled from the reply. Every class is a wrapped message: its body members sit
' inside one element named by WrapperName, in the sequence set by each member's Order value, and
' the service matches them by element name, namespace and position. Requests that carry myHeader
' send it as a SOAP header, apart from the body. Byte-array members carry payloads as base64 text,
' and most responses put an Integer result first, followed by any returned data.
Namespace EsameOnline.ServiceReference

    ''' <summary>
    ''' Reply wrapper for CheckValidati, read from the CheckValidatiResponse element with two
    ''' Integer children in Order 0 then 1. EditorBrowsable Advanced hides these types from ordinary
    ''' IntelliSense lists, and DebuggerStepThrough makes the debugger step over their constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CheckValidatiResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class CheckValidatiResponse

        ''' <summary>
        ''' Order 0 puts the result first inside the wrapper. Renaming or renumbering this member
        ''' changes the XML the class expects, so the service's reply would no longer line up with
        ''' the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public CheckValidatiResult As Integer

        ''' <summary>
        ''' Second integer in the reply, read from the element after the result. Nothing in this
        ''' class ties its value to CheckValidatiResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public Num_Non_Validati As Integer

        ''' <summary>
        ''' Leaves both fields at 0, which is the state an instance is in before the runtime fills
        ''' it from a reply.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The parameters have the same names as the fields, so inside this constructor the bare
        ''' names refer to the parameters and only the Me. qualifier reaches the fields. Writing
        ''' CheckValidatiResult = CheckValidatiResult would just reassign the parameter and leave
        ''' the field at 0.
        ''' </summary>
        Public Sub New(ByVal CheckValidatiResult As Integer, ByVal Num_Non_Validati As Integer)
            MyBase.New()
            Me.CheckValidatiResult = CheckValidatiResult
            Me.Num_Non_Validati = Num_Non_Validati
        End Sub
    End Class

    ''' <summary>
    ''' Request for GetFullAudioCandidato. myHeader travels in the SOAP header, while wsToken,
    ''' IpClientCommissione, ClientToken and objAudio go into the wrapper element in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetFullAudioCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class GetFullAudioCandidatoRequest

        ''' <summary>
        ''' The header attribute serializes this member outside the body, which is why it has no
        ''' Order value, unlike the body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")> _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public IpClientCommissione As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)> _
        Public ClientToken As String

        ''' <summary>
        ''' The audio bytes are written as base64 text, which takes four characters for every three
        ''' bytes, rounded up. For example, 300 bytes become 400 characters and 301 bytes become
        ''' 404.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public objAudio() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arguments follow the wire order after the header. objAudio is stored by reference, not
        ''' copied, so changing the caller's array before the request is sent changes what is sent.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal objAudio() As Byte)
            MyBase.New()
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.objAudio = objAudio
        End Sub
    End Class

    ''' <summary>
    ''' The reply carries a result code at Order 0 and the audio bytes at Order 1. objAudio is
    ''' Nothing after the parameterless constructor, so reading its Length before it is filled
    ''' throws a NullReferenceException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetFullAudioCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class GetFullAudioCandidatoResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public GetFullAudioCandidatoResult As Integer

        ''' <summary>
        ''' Shares its name with the request's field but is a separate member. This code does not
        ''' link the bytes sent with the bytes received in any way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public objAudio() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns through Me. for the same shadowing reason as the other constructors, and keeps
        ''' the caller's array reference rather than a copy.
        ''' </summary>
        Public Sub New(ByVal GetFullAudioCandidatoResult As Integer, ByVal objAudio() As Byte)
            MyBase.New()
            Me.GetFullAudioCandidatoResult = GetFullAudioCandidatoResult
            Me.objAudio = objAudio
        End Sub
    End Class

    ''' <summary>
    ''' Same layout as the audio request without ClientToken: the header, then wsToken at 0,
    ''' IpClientCommissione at 1 and the xmlRisultati bytes at 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDtRisultati", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class GetDtRisultatiRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")> _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public IpClientCommissione As String

        ''' <summary>
        ''' To this class the field is only bytes. Whatever document it holds is base64-encoded as
        ''' it is, and nothing here parses or checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public xmlRisultati() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Argument order matches the body Order values, with the header object first.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal xmlRisultati() As Byte)
            MyBase.New()
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.xmlRisultati = xmlRisultati
        End Sub
    End Class

    ''' <summary>
    ''' Reply for GetDtRisultati: an Integer result at Order 0, then bytes under the same element
    ''' name the request used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDtRisultatiResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class GetDtRisultatiResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public GetDtRisultatiResult As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public xmlRisultati() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' A reply built with this constructor holds whatever array reference is passed, including
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal GetDtRisultatiResult As Integer, ByVal xmlRisultati() As Byte)
            MyBase.New()
            Me.GetDtRisultatiResult = GetDtRisultatiResult
            Me.xmlRisultati = xmlRisultati
        End Sub
    End Class

    ''' <summary>
    ''' Mirrors GetDtRisultatiRequest field for field. Only the wrapper name and the byte member's
    ''' element name differ, and those names are what the service uses to tell the two operations
    ''' apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDtPrenotati", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class GetDtPrenotatiRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")> _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public IpClientCommissione As String

        ''' <summary>
        ''' Base64 element carrying the xmlPrenotati payload at Order 2, after the two strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public xmlPrenotati() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal xmlPrenotati() As Byte)
            MyBase.New()
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.xmlPrenotati = xmlPrenotati
        End Sub
    End Class

    ''' <summary>
    ''' Reply pair for GetDtPrenotati: the Integer result first, then the byte payload. Both stay at
    ''' their defaults (0 and Nothing) until they are filled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDtPrenotatiResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class GetDtPrenotatiResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public GetDtPrenotatiResult As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public xmlPrenotati() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetDtPrenotatiResult As Integer, ByVal xmlPrenotati() As Byte)
            MyBase.New()
            Me.GetDtPrenotatiResult = GetDtPrenotatiResult
            Me.xmlPrenotati = xmlPrenotati
        End Sub
    End Class

    ''' <summary>
    ''' Third request with the same header, wsToken, IpClientCommissione and bytes shape. Swapping
    ''' the wrapper names between these classes would send one operation's data to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDtPartecipanti", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class GetDtPartecipantiRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")> _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public IpClientCommissione As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public xmlPartecipanti() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal xmlPartecipanti() As Byte)
            MyBase.New()
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.xmlPartecipanti = xmlPartecipanti
        End Sub
    End Class

    ''' <summary>
    ''' Reply for GetDtPartecipanti, read in the same result-then-bytes order as the other two
    ''' document replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetDtPartecipantiResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class GetDtPartecipantiResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public GetDtPartecipantiResult As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public xmlPartecipanti() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores both values unchanged; no check is made that the result and the bytes agree.
        ''' </summary>
        Public Sub New(ByVal GetDtPartecipantiResult As Integer, ByVal xmlPartecipanti() As Byte)
            MyBase.New()
            Me.GetDtPartecipantiResult = GetDtPartecipantiResult
            Me.xmlPartecipanti = xmlPartecipanti
        End Sub
    End Class

    ''' <summary>
    ''' Request made up only of strings: the header, then wsToken, IpClientCommissione, ClientToken
    ''' and PasswordPEC as body elements 0 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendPecRisultatoCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class SendPecRisultatoCandidatoRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")> _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public IpClientCommissione As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)> _
        Public ClientToken As String

        ''' <summary>
        ''' The last body element at Order 3. Inserting a member before it would shift its position
        ''' in the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)> _
        Public PasswordPEC As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal PasswordPEC As String)
            MyBase.New()
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.PasswordPEC = PasswordPEC
        End Sub
    End Class

    ''' <summary>
    ''' The reply is a single Integer at Order 0 and carries no data payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SendPecRisultatoCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class SendPecRisultatoCandidatoResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public SendPecRisultatoCandidatoResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal SendPecRisultatoCandidatoResult As Integer)
            MyBase.New()
            Me.SendPecRisultatoCandidatoResult = SendPecRisultatoCandidatoResult
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the operations above, this request has no myHeader and no wsToken; the three body
    ''' strings make up the whole request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestDownload", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class TestDownloadRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public UserName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public Password As String

        ''' <summary>
        ''' Held as a plain string, so its format is whatever the caller supplies; this class does
        ''' not validate it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)> _
        Public MAC_Address As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal UserName As String, ByVal Password As String, ByVal MAC_Address As String)
            MyBase.New()
            Me.UserName = UserName
            Me.Password = Password
            Me.MAC_Address = MAC_Address
        End Sub
    End Class

    ''' <summary>
    ''' Has no Integer code, so the byte array at Order 0 is the whole result of the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestDownloadResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class TestDownloadResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public TestDownloadResult() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Keeps the received array by reference. The caller works on the same bytes the message
        ''' holds.
        ''' </summary>
        Public Sub New(ByVal TestDownloadResult() As Byte)
            MyBase.New()
            Me.TestDownloadResult = TestDownloadResult
        End Sub
    End Class

    ''' <summary>
    ''' Same three credential strings as TestDownloadRequest, plus the upload bytes at Order 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestUpload", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class TestUploadRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public UserName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public Password As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)> _
        Public MAC_Address As String

        ''' <summary>
        ''' Sent as base64 text, so even a 3-byte payload becomes 4 characters on the wire, and an
        ''' empty array yields an empty element body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public fileUpload() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal UserName As String, ByVal Password As String, ByVal MAC_Address As String, ByVal fileUpload() As Byte)
            MyBase.New()
            Me.UserName = UserName
            Me.Password = Password
            Me.MAC_Address = MAC_Address
            Me.fileUpload = fileUpload
        End Sub
    End Class

    ''' <summary>
    ''' The only reply here that uses a Boolean. After the parameterless constructor the field is
    ''' False, which cannot be told apart from a False reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestUploadResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class TestUploadResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public TestUploadResult As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal TestUploadResult As Boolean)
            MyBase.New()
            Me.TestUploadResult = TestUploadResult
        End Sub
    End Class

    ''' <summary>
    ''' Request with no header and no strings. Three Integer fields come first, in Order 0 to 2,
    ''' followed by the upload bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="InvioAllegatoTestConnessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class InvioAllegatoTestConnessioneRequest

        ''' <summary>
        ''' The three Integer members default to 0 when the parameterless constructor is used.
        ''' Unless they are set, 0 is what gets sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public IdTest As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public ProgressivoTest As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)> _
        Public TipoAllegato As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public fileUpload() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Argument order matches the body Order values: IdTest, ProgressivoTest, TipoAllegato,
        ''' then the bytes.
        ''' </summary>
        Public Sub New(ByVal IdTest As Integer, ByVal ProgressivoTest As Integer, ByVal TipoAllegato As Integer, ByVal fileUpload() As Byte)
            MyBase.New()
            Me.IdTest = IdTest
            Me.ProgressivoTest = ProgressivoTest
            Me.TipoAllegato = TipoAllegato
            Me.fileUpload = fileUpload
        End Sub
    End Class

    ''' <summary>
    ''' The reply is a single Integer at Order 0, read from the InvioAllegatoTestConnessioneResponse
    ''' wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="InvioAllegatoTestConnessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class InvioAllegatoTestConnessioneResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public InvioAllegatoTestConnessioneResult As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal InvioAllegatoTestConnessioneResult As Integer)
            MyBase.New()
            Me.InvioAllegatoTestConnessioneResult = InvioAllegatoTestConnessioneResult
        End Sub
    End Class

    ''' <summary>
    ''' The largest request in this set: the SOAP header plus six body strings, from wsToken at
    ''' Order 0 to Data_Sessione at Order 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="VerificaPrenotazione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=True)> _
    Public Class VerificaPrenotazioneRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")> _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)> _
        Public wsToken As String

        ''' <summary>
        ''' This member is spelled Username, unlike UserName in the test requests. The field name is
        ''' also its element name, so the two are not interchangeable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)> _
        Public Username As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)> _
        Public Password As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)> _
        Public ClientToken As String

        ''' <summary>
        ''' The session number is sent as text, not as an Integer. The service receives it exactly
        ''' as the caller formats it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)> _
        Public Numero_Sessione As String

        ''' <summary>
        ''' The date is a string as well, so this class fixes no date format, and any text,
        ''' including an empty string, passes through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=5)> _
        Public Data_Sessione As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Takes seven arguments, with the header first and the rest in body Order; passing two
        ''' strings in swapped positions compiles but sends them under each other's elements.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal Username As String, ByVal Password As String, ByVal ClientToken As String, ByVal Numero_Sessione As String, ByVal Data_Sessione As String)
            MyBase.New()
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.Username = Username
            Me.Password = Password
            Me.ClientToken = ClientToken
            Me.Numero_Sessione = Numero_Sessione
            Me.Data_Sessione = Data_Sessione
        End Sub
    End Class
End Namespace
