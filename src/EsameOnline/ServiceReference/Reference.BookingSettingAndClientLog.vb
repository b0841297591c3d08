' Defines the message contracts that WCF serializes into and out of SOAP calls for three service
' operations: VerificaPrenotazione (reply only), SetValoreImpostazione and SendLogClient. Each
' request class puts its fields inside a wrapper element named after its operation. Each response
' class uses a wrapper named after the operation plus "Response", and all of them share one
' service namespace. The serializer builds an empty instance with the parameterless constructor
' and then fills its public fields. The full constructors copy their arguments into those fields,
' taking them in the same sequence as the Order values.
Option Strict On
Option Explicit On


Namespace EsameOnline.ServiceReference
    
    ''' <summary>
    ''' Wrapped contract: the body members sit inside a VerificaPrenotazioneResponse element in the
    ''' service namespace. Field names become element names, so renaming a field or changing an
    ''' Order value stops the reply from matching the service's XML.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VerificaPrenotazioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class VerificaPrenotazioneResponse
        
        ''' <summary>
        ''' Order 0 puts the Integer result first in the wrapped body. Numero_Sessione and
        ''' Data_Sessione follow it, so this reply carries three values rather than a single return
        ''' value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public VerificaPrenotazioneResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public Numero_Sessione As String
        
        ''' <summary>
        ''' Declared as String rather than Date, so whatever text the service sends arrives unparsed
        ''' and any conversion is left to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public Data_Sessione As String
        
        ''' <summary>
        ''' The serializer needs this constructor to create the object before setting fields. Until
        ''' then the strings stay Nothing and the Integer stays 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter sequence mirrors Order 0, 1 and 2, so positional arguments line up with
        ''' the element sequence in the reply.
        ''' </summary>
        Public Sub New(ByVal VerificaPrenotazioneResult As Integer, ByVal Numero_Sessione As String, ByVal Data_Sessione As String)
            MyBase.New
            Me.VerificaPrenotazioneResult = VerificaPrenotazioneResult
            Me.Numero_Sessione = Numero_Sessione
            Me.Data_Sessione = Data_Sessione
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetValoreImpostazione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class SetValoreImpostazioneRequest
        
        ''' <summary>
        ''' This member travels as a SOAP header, outside the wrapper element, so it takes no part
        ''' in the body ordering set by the Order values below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' Enum members are written as their names, so any member added or renamed here must also
        ''' exist on the service side before the message will match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ValoreImpostazione As ServiceReference.enStatoSessioni
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header comes first in the argument list, but on the wire it is sent separately from
        ''' the two body members that follow.
        ''' </summary>
        Public Sub New(ByVal myHeader As ServiceReference.myHeader, ByVal wsToken As String, ByVal ValoreImpostazione As ServiceReference.enStatoSessioni)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.ValoreImpostazione = ValoreImpostazione
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SetValoreImpostazioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class SetValoreImpostazioneResponse
        
        ''' <summary>
        ''' The only body member, so the reply carries just this Integer and no extra values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SetValoreImpostazioneResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SetValoreImpostazioneResult As Integer)
            MyBase.New
            Me.SetValoreImpostazioneResult = SetValoreImpostazioneResult
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendLogClient", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class SendLogClientRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ClientToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public TipoLog As String
        
        ''' <summary>
        ''' The XmlElement DataType makes the byte array travel as base64 text inside the element,
        ''' so every 3 bytes become 4 characters; for example, a 300-byte log grows to 400
        ''' characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public LogClient() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow Order 0 to 3, and LogClient is assigned by reference without making
        ''' a copy.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal ClientToken As String, ByVal TipoLog As String, ByVal LogClient() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.ClientToken = ClientToken
            Me.TipoLog = TipoLog
            Me.LogClient = LogClient
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendLogClientResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class SendLogClientResponse
        
        ''' <summary>
        ''' Has the same shape as SetValoreImpostazioneResponse: a single Integer at Order 0 inside
        ''' the operation's response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendLogClientResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendLogClientResult As Integer)
            MyBase.New
            Me.SendLogClientResult = SendLogClientResult
        End Sub
    End Class
End Namespace
