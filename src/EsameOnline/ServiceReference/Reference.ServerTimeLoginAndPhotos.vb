' Defines the request and response messages for eight service operations, one Request and one
' Response class per operation. The caller fills a Request object and the service runtime writes
' its body fields, in ascending Order, inside a wrapper element named after the operation. The
' reply is read back into the matching Response object the same way. Fields marked MessageHeader
' go into the SOAP envelope header instead of the wrapper. Several field names appear in both
' halves of a pair, so a value is sent out and a value under the same name comes back in the
' reply.
Namespace EsameOnline.ServiceReference
    
    ''' <summary>
    ''' Request for GetServerTime. It has no body members, so the body holds only an empty
    ''' GetServerTime wrapper element and all of its data travels in the header. DebuggerStepThrough
    ''' makes the debugger step over its members. EditorBrowsable Advanced hides the type from
    ''' default IntelliSense lists; the other classes here use the same two attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetServerTime", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetServerTimeRequest
        
        ''' <summary>
        ''' MessageHeader puts this value in the SOAP header block, outside the wrapper element. Its
        ''' position therefore does not depend on any body member's Order.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        ''' <summary>
        ''' Leaves myHeader at Nothing, so the object can be created empty and filled field by field
        ''' before it is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given header as is. This is the only field this request has to fill.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader)
            MyBase.New
            Me.myHeader = myHeader
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetServerTime: a single body element holding the Date returned by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetServerTimeResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetServerTimeResponse
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing. A response built with New() holds
        ''' Date.MinValue until the reply is read into it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetServerTimeResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body field, as when a reply is read into the object.
        ''' </summary>
        Public Sub New(ByVal GetServerTimeResult As Date)
            MyBase.New
            Me.GetServerTimeResult = GetServerTimeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for HeartBeat_AttesaInizioProva, with six body members written in Order 0 to 5 and
    ''' no header. The last four (StartRemainingTime, StartEsame, retCommandID, retCommandName) are
    ''' also members of HeartBeat_AttesaInizioProvaResponse. Their values therefore go out in the
    ''' request and come back under the same names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HeartBeat_AttesaInizioProva", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class HeartBeat_AttesaInizioProvaRequest
        
        ''' <summary>
        ''' Written first (Order 0). wsToken is the first body member of every request in this file
        ''' that has body members, and is sent alongside ClientToken here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' Sent as a String, not a number or TimeSpan, so any parsing is left to the code that
        ''' fills or reads it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public StartRemainingTime As String
        
        ''' <summary>
        ''' Nullable Boolean has three states: True, False and Nothing. With IsNullable true, when
        ''' XmlSerializer writes the message, Nothing is sent as an element marked xsi:nil instead
        ''' of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StartEsame As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public retCommandID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=5)>  _
        Public retCommandName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored in the same sequence as their Order values. StartEsame may be
        ''' passed as Nothing to send an explicit nil.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal ClientToken As String, ByVal StartRemainingTime As String, ByVal StartEsame As Global.System.Nullable(Of Boolean), ByVal retCommandID As String, ByVal retCommandName As String)
            MyBase.New
            Me.wsToken = wsToken
            Me.ClientToken = ClientToken
            Me.StartRemainingTime = StartRemainingTime
            Me.StartEsame = StartEsame
            Me.retCommandID = retCommandID
            Me.retCommandName = retCommandName
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to HeartBeat_AttesaInizioProva: an Integer result at Order 0, then the four fields
    ''' echoed from the request, each one position earlier than in the request. wsToken and
    ''' ClientToken travel only one way and are not returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="HeartBeat_AttesaInizioProvaResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class HeartBeat_AttesaInizioProvaResponse
        
        ''' <summary>
        ''' Integer is a value type, so a reply built with New() reads 0 here until the received
        ''' value is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public HeartBeat_AttesaInizioProvaResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public StartRemainingTime As String
        
        ''' <summary>
        ''' Same three-valued rule as the request field. A nil element in the reply becomes Nothing
        ''' here, not False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StartEsame As Global.System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public retCommandID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public retCommandName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all five reply fields at once, in Order sequence.
        ''' </summary>
        Public Sub New(ByVal HeartBeat_AttesaInizioProvaResult As Integer, ByVal StartRemainingTime As String, ByVal StartEsame As Global.System.Nullable(Of Boolean), ByVal retCommandID As String, ByVal retCommandName As String)
            MyBase.New
            Me.HeartBeat_AttesaInizioProvaResult = HeartBeat_AttesaInizioProvaResult
            Me.StartRemainingTime = StartRemainingTime
            Me.StartEsame = StartEsame
            Me.retCommandID = retCommandID
            Me.retCommandName = retCommandName
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetValoreImpostazione. It carries both a header and a body: myHeader goes into
    ''' the SOAP header, while wsToken, NomeChiave and ValoreChiave are written in the body at Order
    ''' 0, 1 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValoreImpostazione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetValoreImpostazioneRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public NomeChiave As String
        
        ''' <summary>
        ''' ValoreChiave is also a member of GetValoreImpostazioneResponse, so a value is sent here
        ''' and a value of the same name is returned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ValoreChiave As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header first, then the body members in Order sequence. Passing Nothing for a
        ''' string leaves that field unset.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal NomeChiave As String, ByVal ValoreChiave As String)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.NomeChiave = NomeChiave
            Me.ValoreChiave = ValoreChiave
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetValoreImpostazione: the Integer result, followed by the returned ValoreChiave
    ''' string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValoreImpostazioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetValoreImpostazioneResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetValoreImpostazioneResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ValoreChiave As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result code and the returned value together.
        ''' </summary>
        Public Sub New(ByVal GetValoreImpostazioneResult As Integer, ByVal ValoreChiave As String)
            MyBase.New
            Me.GetValoreImpostazioneResult = GetValoreImpostazioneResult
            Me.ValoreChiave = ValoreChiave
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for LoginAccettazione, with six body members. Unlike GetValoreImpostazioneRequest,
    ''' it has no myHeader field, so this call puts nothing of its own into the SOAP header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginAccettazione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LoginAccettazioneRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public Username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public Password As String
        
        ''' <summary>
        ''' DataType base64Binary makes the byte array travel as base64 text. Every 3 bytes become 4
        ''' characters, so a 3000-byte array is sent as 4000 characters. An array left at Nothing
        ''' carries no bytes at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public FotoCandidato() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' NominativoCandidato also appears in LoginAccettazioneResponse, so it is both sent and
        ''' returned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=5)>  _
        Public NominativoCandidato As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order of the body members, from wsToken at 0 to
        ''' NominativoCandidato at 5.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal Username As String, ByVal Password As String, ByVal FotoCandidato() As Byte, ByVal ClientToken As String, ByVal NominativoCandidato As String)
            MyBase.New
            Me.wsToken = wsToken
            Me.Username = Username
            Me.Password = Password
            ' Array assignment copies only the reference, not the bytes. Changes the caller makes
            ' to the array before the message is written show up in what is sent.
            Me.FotoCandidato = FotoCandidato
            Me.ClientToken = ClientToken
            Me.NominativoCandidato = NominativoCandidato
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to LoginAccettazione: the Integer result, plus the NominativoCandidato value returned
    ''' by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoginAccettazioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LoginAccettazioneResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public LoginAccettazioneResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public NominativoCandidato As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both reply fields. The result defaults to 0 and the name to Nothing when New() is
        ''' used instead.
        ''' </summary>
        Public Sub New(ByVal LoginAccettazioneResult As Integer, ByVal NominativoCandidato As String)
            MyBase.New
            Me.LoginAccettazioneResult = LoginAccettazioneResult
            Me.NominativoCandidato = NominativoCandidato
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetRisposta. It mixes plain Integer members, which are always written, with
    ''' nullable members, which can be sent as nil. Risposta and TipoRisposta are also members of
    ''' the response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRisposta", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetRispostaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' Integer cannot be Nothing, so an unset NumQuestionario goes out as 0 rather than being
        ''' absent. The same applies to NumDomanda.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public NumQuestionario As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public NumDomanda As Integer
        
        ''' <summary>
        ''' Nullable Integer lets the request state "no value" explicitly. With IsNullable true,
        ''' Nothing is written as a nil element instead of 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Risposta As Global.System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TipoRisposta As Global.System.Nullable(Of Boolean)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Risposta and TipoRisposta accept Nothing, and the two Integers must always be given a
        ''' number.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal NumQuestionario As Integer, ByVal NumDomanda As Integer, ByVal Risposta As Global.System.Nullable(Of Integer), ByVal TipoRisposta As Global.System.Nullable(Of Boolean))
            MyBase.New
            Me.wsToken = wsToken
            Me.NumQuestionario = NumQuestionario
            Me.NumDomanda = NumDomanda
            Me.Risposta = Risposta
            Me.TipoRisposta = TipoRisposta
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetRisposta: the Integer result, then Risposta and TipoRisposta, each of which may
    ''' come back as nil and so read as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRispostaResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetRispostaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetRispostaResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Risposta As Global.System.Nullable(Of Integer)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TipoRisposta As Global.System.Nullable(Of Boolean)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the three reply values. Passing Nothing for either nullable keeps that field
        ''' empty.
        ''' </summary>
        Public Sub New(ByVal GetRispostaResult As Integer, ByVal Risposta As Global.System.Nullable(Of Integer), ByVal TipoRisposta As Global.System.Nullable(Of Boolean))
            MyBase.New
            Me.GetRispostaResult = GetRispostaResult
            Me.Risposta = Risposta
            Me.TipoRisposta = TipoRisposta
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetElencoCandidati: myHeader in the SOAP header and five body members.
    ''' ElencoCandidati and NumeroCandidati are also members of the response, so both are sent and
    ''' returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoCandidati", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetElencoCandidatiRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' Plain Boolean, so it is always written and goes out as False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public SoloAccettati As Boolean
        
        ''' <summary>
        ''' Carried as a single String. This class does not split it or check its content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public ElencoCandidati As String
        
        ''' <summary>
        ''' Plain Integer, sent as 0 when unset. This class does not link it to the content of
        ''' ElencoCandidati.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public NumeroCandidati As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Header first, then the five body members in Order sequence.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal SoloAccettati As Boolean, ByVal ElencoCandidati As String, ByVal NumeroCandidati As Integer)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.SoloAccettati = SoloAccettati
            Me.ElencoCandidati = ElencoCandidati
            Me.NumeroCandidati = NumeroCandidati
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetElencoCandidati: the Integer result, then the returned ElencoCandidati string
    ''' and NumeroCandidati count as two independent fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoCandidatiResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetElencoCandidatiResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetElencoCandidatiResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ElencoCandidati As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public NumeroCandidati As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets result, list string and count. Nothing here compares the count with the string.
        ''' </summary>
        Public Sub New(ByVal GetElencoCandidatiResult As Integer, ByVal ElencoCandidati As String, ByVal NumeroCandidati As Integer)
            MyBase.New
            Me.GetElencoCandidatiResult = GetElencoCandidatiResult
            Me.ElencoCandidati = ElencoCandidati
            Me.NumeroCandidati = NumeroCandidati
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFotoCandidato, with no header. Codicefiscale and Foto are both also members
    ''' of GetFotoCandidatoResponse, so each is sent and a value of the same name comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFotoCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetFotoCandidatoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public Codicefiscale As String
        
        ''' <summary>
        ''' The attributes are listed in a different sequence than on the other Foto fields.
        ''' Attribute sequence has no effect, and the bytes still travel as base64 text at Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Foto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Foto keeps the caller's array reference, so it may be passed as Nothing when no bytes
        ''' are to be sent.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal Codicefiscale As String, ByVal Foto() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.Codicefiscale = Codicefiscale
            Me.Foto = Foto
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetFotoCandidato: the Integer result, Codicefiscale, and the returned bytes as
    ''' base64 at Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFotoCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetFotoCandidatoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetFotoCandidatoResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public Codicefiscale As String
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public Foto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result, the code string and the byte array reference without copying the
        ''' bytes.
        ''' </summary>
        Public Sub New(ByVal GetFotoCandidatoResult As Integer, ByVal Codicefiscale As String, ByVal Foto() As Byte)
            MyBase.New
            Me.GetFotoCandidatoResult = GetFotoCandidatoResult
            Me.Codicefiscale = Codicefiscale
            Me.Foto = Foto
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetUltimaFotoCandidato: myHeader in the SOAP header and five body members. Foto
    ''' and fotoBloccata are also members of the response, so both go out and come back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUltimaFotoCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetUltimaFotoCandidatoRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        ''' <summary>
        ''' token is a body element of its own, separate from wsToken. Each is written at its own
        ''' Order (2 and 0).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public token As String
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public Foto() As Byte
        
        ''' <summary>
        ''' Plain Boolean, so it is always written and is False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public fotoBloccata As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Header first, then the body members in Order sequence. Foto is stored by reference.
        ''' </summary>
        Public Sub New(ByVal myHeader As EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal token As String, ByVal Foto() As Byte, ByVal fotoBloccata As Boolean)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.token = token
            Me.Foto = Foto
            Me.fotoBloccata = fotoBloccata
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetUltimaFotoCandidato: the Integer result, the returned bytes and the fotoBloccata
    ''' flag. IpClientCommissione and token are not echoed back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUltimaFotoCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetUltimaFotoCandidatoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetUltimaFotoCandidatoResult As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public Foto() As Byte
        
        ''' <summary>
        ''' Always present in the reply as a plain Boolean. A response built with New() reads False
        ''' until the received value is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public fotoBloccata As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all three reply fields. The byte array is kept by reference, as in the other
        ''' constructors here.
        ''' </summary>
        Public Sub New(ByVal GetUltimaFotoCandidatoResult As Integer, ByVal Foto() As Byte, ByVal fotoBloccata As Boolean)
            MyBase.New
            Me.GetUltimaFotoCandidatoResult = GetUltimaFotoCandidatoResult
            Me.Foto = Foto
            Me.fotoBloccata = fotoBloccata
        End Sub
    End Class
    
End Namespace
