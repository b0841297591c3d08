' Message contracts for a SOAP service cover session history, candidate lists and searches,
' per-candidate questions and answers, active databases, statistics and candidate validation. Each
' class is either the request or the response of one wrapped operation. Requests open with wsToken
' and IpClientCommissione at body orders 0 and 1, then add operation-specific fields. Responses
' lead with an Integer result at order 0, followed in most cases by XML payloads carried as base64
' byte arrays. Four requests also put a myHeader object into the SOAP header instead of the body.
Namespace EsameOnline.ServiceReference

    ''' <summary>
    ''' WrapperName must equal the response element the service emits, and IsWrapped puts the body
    ''' members inside that one element, so renaming the wrapper or its namespace stops the reply
    ''' from being read. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced can hide the type from completion lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStoricoSessioniResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetStoricoSessioniResponse

        ''' <summary>
        ''' Order fixes the element position inside the wrapper; the Integer result comes first, and
        ''' after the parameterless constructor it stays 0 until the reply sets it, so an unset
        ''' result reads the same as zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetStoricoSessioniResult As Integer

        ''' <summary>
        ''' The XmlElement DataType of base64Binary writes the byte array as base64 text, so three
        ''' bytes 65, 66, 67 travel as the four characters QUJD and come back as the same three
        ''' bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlStoricoSessioni() As Byte

        ''' <summary>
        ''' The empty constructor lets the serialization layer create an instance first and assign
        ''' each public field afterwards while reading the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters follow the body Order, result then payload, and are copied field by field
        ''' with no checks, so a Nothing array stays Nothing.
        ''' </summary>
        Public Sub New(ByVal GetStoricoSessioniResult As Integer, ByVal xmlStoricoSessioni() As Byte)
            MyBase.New
            Me.GetStoricoSessioniResult = GetStoricoSessioniResult
            Me.xmlStoricoSessioni = xmlStoricoSessioni
        End Sub
    End Class

    ''' <summary>
    ''' Request for a session's candidate history; the session is passed as a number and a date-time
    ''' string, and a byte-array payload goes with them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStoricoCandidatiXSessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetStoricoCandidatiXSessioneRequest

        ''' <summary>
        ''' Token that opens every request body at order 0; this class does not read or check it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String

        ''' <summary>
        ''' Second element in every request body; it goes out exactly as given, with no format check
        ''' here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String

        ''' <summary>
        ''' The session number is an Integer, so it defaults to 0 when built through the empty
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Nr_Sessione As Integer

        ''' <summary>
        ''' The date-time goes as a plain string, so whatever format the caller builds is sent
        ''' unchanged with no parsing or validation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3)>  _
        Public DataOraSessione As String

        ''' <summary>
        ''' The same field name xmlCandidatiXSessioni also appears in the matching response, so this
        ''' byte array travels in both directions of the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlCandidatiXSessioni() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are positional and three of them are strings, so swapping wsToken,
        ''' IpClientCommissione or DataOraSessione still compiles and sends the values in the wrong
        ''' elements.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal Nr_Sessione As Integer, ByVal DataOraSessione As String, ByVal xmlCandidatiXSessioni() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.Nr_Sessione = Nr_Sessione
            Me.DataOraSessione = DataOraSessione
            Me.xmlCandidatiXSessioni = xmlCandidatiXSessioni
        End Sub
    End Class

    ''' <summary>
    ''' Reply to GetStoricoCandidatiXSessione, with a status Integer and the candidate payload as
    ''' bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStoricoCandidatiXSessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetStoricoCandidatiXSessioneResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetStoricoCandidatiXSessioneResult As Integer

        ''' <summary>
        ''' Base64-decoded by the serializer into raw bytes; any XML parsing of the content is left
        ''' to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlCandidatiXSessioni() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetStoricoCandidatiXSessioneResult As Integer, ByVal xmlCandidatiXSessioni() As Byte)
            MyBase.New
            Me.GetStoricoCandidatiXSessioneResult = GetStoricoCandidatiXSessioneResult
            Me.xmlCandidatiXSessioni = xmlCandidatiXSessioni
        End Sub
    End Class

    ''' <summary>
    ''' Search variant of the candidate-per-session request: it keeps the first four fields of
    ''' GetStoricoCandidatiXSessioneRequest and adds surname, name and tax-code filters at orders 4
    ''' to 6, which pushes the payload to order 7.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRicercaCandidatiXSessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetRicercaCandidatiXSessioneRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Nr_Sessione As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3)>  _
        Public DataOraSessione As String

        ''' <summary>
        ''' Filter strings are sent as given; this class does not treat an empty or Nothing value
        ''' specially.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=4)>  _
        Public CognomeCa As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=5)>  _
        Public NomeCa As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=6)>  _
        Public CodiceFisc As String

        ''' <summary>
        ''' Order 7 must stay last because the wrapper element lists body members in ascending
        ''' Order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlCandidatiXSessioni() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Eight positional parameters, six of them strings; CognomeCa, NomeCa and CodiceFisc sit
        ''' next to each other, so a transposition is not caught by the compiler.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal Nr_Sessione As Integer, ByVal DataOraSessione As String, ByVal CognomeCa As String, ByVal NomeCa As String, ByVal CodiceFisc As String, ByVal xmlCandidatiXSessioni() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.Nr_Sessione = Nr_Sessione
            Me.DataOraSessione = DataOraSessione
            Me.CognomeCa = CognomeCa
            Me.NomeCa = NomeCa
            Me.CodiceFisc = CodiceFisc
            Me.xmlCandidatiXSessioni = xmlCandidatiXSessioni
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the search; its shape matches GetStoricoCandidatiXSessioneResponse, but its wrapper
    ''' name and result field name differ, so the two types cannot be swapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRicercaCandidatiXSessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetRicercaCandidatiXSessioneResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetRicercaCandidatiXSessioneResult As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlCandidatiXSessioni() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetRicercaCandidatiXSessioneResult As Integer, ByVal xmlCandidatiXSessioni() As Byte)
            MyBase.New
            Me.GetRicercaCandidatiXSessioneResult = GetRicercaCandidatiXSessioneResult
            Me.xmlCandidatiXSessioni = xmlCandidatiXSessioni
        End Sub
    End Class

    ''' <summary>
    ''' Questions-and-answers request; unlike the session-based requests it picks its target with a
    ''' candidate token string rather than a session number and date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDomandeRispXSessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetDomandeRispXSessioneRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String

        ''' <summary>
        ''' Candidate token in third position, after the two common fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Token_Candidato As String

        ''' <summary>
        ''' Payload field named xmlDomRispXCandidati, also present in the response under the same
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlDomRispXCandidati() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills the four body fields in Order sequence; no header member exists on this request.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal Token_Candidato As String, ByVal xmlDomRispXCandidati() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.Token_Candidato = Token_Candidato
            Me.xmlDomRispXCandidati = xmlDomRispXCandidati
        End Sub
    End Class

    ''' <summary>
    ''' Reply carrying a status Integer and the questions-and-answers bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDomandeRispXSessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetDomandeRispXSessioneResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetDomandeRispXSessioneResult As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlDomRispXCandidati() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetDomandeRispXSessioneResult As Integer, ByVal xmlDomRispXCandidati() As Byte)
            MyBase.New
            Me.GetDomandeRispXSessioneResult = GetDomandeRispXSessioneResult
            Me.xmlDomRispXCandidati = xmlDomRispXCandidati
        End Sub
    End Class

    ''' <summary>
    ''' Smallest payload-bearing request: only the two common strings plus the xmlElencoDB bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoDbAttivi", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetElencoDbAttiviRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String

        ''' <summary>
        ''' Same field name as in GetElencoDbAttiviResponse, so the list travels both ways as
        ''' base64.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlElencoDB() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal xmlElencoDB() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.xmlElencoDB = xmlElencoDB
        End Sub
    End Class

    ''' <summary>
    ''' Reply listing active databases as base64 bytes after the Integer status.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoDbAttiviResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetElencoDbAttiviResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetElencoDbAttiviResult As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlElencoDB() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetElencoDbAttiviResult As Integer, ByVal xmlElencoDB() As Byte)
            MyBase.New
            Me.GetElencoDbAttiviResult = GetElencoDbAttiviResult
            Me.xmlElencoDB = xmlElencoDB
        End Sub
    End Class

    ''' <summary>
    ''' First request here to carry a SOAP header as well as a body; it sends two separate payloads,
    ''' one for candidates and one for questionnaires.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatistiche", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetStatisticheRequest

        ''' <summary>
        ''' MessageHeader places myHeader in the SOAP header block rather than inside the wrapper,
        ''' which is why it has no Order while the body members do.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String

        ''' <summary>
        ''' Candidate payload at order 2, before the questionnaire payload at order 3; both must
        ''' keep this order to match the response layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlCandidatiToStat() As Byte

        ''' <summary>
        ''' Second independent base64 payload; either array can be set or left as Nothing without
        ''' affecting the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlQuestToStat() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The header is the first constructor argument even though it is not part of the body
        ''' order.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal xmlCandidatiToStat() As Byte, ByVal xmlQuestToStat() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.xmlCandidatiToStat = xmlCandidatiToStat
            Me.xmlQuestToStat = xmlQuestToStat
        End Sub
    End Class

    ''' <summary>
    ''' The response returns both payload arrays again under the same names, after the Integer
    ''' status at order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatisticheResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetStatisticheResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetStatisticheResult As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlCandidatiToStat() As Byte

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlQuestToStat() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetStatisticheResult As Integer, ByVal xmlCandidatiToStat() As Byte, ByVal xmlQuestToStat() As Byte)
            MyBase.New
            Me.GetStatisticheResult = GetStatisticheResult
            Me.xmlCandidatiToStat = xmlCandidatiToStat
            Me.xmlQuestToStat = xmlQuestToStat
        End Sub
    End Class

    ''' <summary>
    ''' Validation request for a single candidate, carrying a header, the common fields, a client
    ''' token, an Integer validation code and a note.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetValidazioneCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class SetValidazioneCandidatoRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String

        ''' <summary>
        ''' ClientToken names the candidate being validated and is distinct from wsToken at order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String

        ''' <summary>
        ''' Validazione is a plain Integer with no range check here, so any value, including the
        ''' default 0, is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3)>  _
        Public Validazione As Integer

        ''' <summary>
        ''' Free text sent last at order 4; its length and content are not checked in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=4)>  _
        Public Note As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Header first, then the five body fields in Order sequence, copied without checks.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal Validazione As Integer, ByVal Note As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.Validazione = Validazione
            Me.Note = Note
        End Sub
    End Class

    ''' <summary>
    ''' Reply carrying only an Integer status and no payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetValidazioneCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class SetValidazioneCandidatoResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public SetValidazioneCandidatoResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal SetValidazioneCandidatoResult As Integer)
            MyBase.New
            Me.SetValidazioneCandidatoResult = SetValidazioneCandidatoResult
        End Sub
    End Class

    ''' <summary>
    ''' Bulk validation request: it carries no candidate identifier, only the header and the two
    ''' common strings, so it targets whatever set the service resolves from those values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetValidaTuttiCandidati", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class SetValidaTuttiCandidatiRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Three arguments: header, token and client address, stored as given.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
        End Sub
    End Class

    ''' <summary>
    ''' Reply with a single Integer status for the bulk validation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetValidaTuttiCandidatiResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class SetValidaTuttiCandidatiResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public SetValidaTuttiCandidatiResult As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal SetValidaTuttiCandidatiResult As Integer)
            MyBase.New
            Me.SetValidaTuttiCandidatiResult = SetValidaTuttiCandidatiResult
        End Sub
    End Class

    ''' <summary>
    ''' Request checking validation state; it carries a header, the common fields and a count.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckValidati", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class CheckValidatiRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String

        ''' <summary>
        ''' The count of non-validated candidates travels in the request body as an Integer,
        ''' defaulting to 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Num_Non_Validati As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Header first, then the three body fields in Order sequence, assigned as passed.
        ''' </summary>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal Num_Non_Validati As Integer)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.Num_Non_Validati = Num_Non_Validati
        End Sub
    End Class
End Namespace
