' Defines the request and response message shapes for eight SOAP service operations that carry
' photos, attachments, client logs, chat messages and a plain test call. Each operation has a
' Request class, whose public fields become the outgoing message, and a Response class, whose
' fields are filled from the reply. The classes hold no logic beyond assigning those fields in
' their constructors. Every body member has an explicit Order. Four requests also put a myHeader
' object in the SOAP header instead of the body. Renaming a field, changing its Order or moving it
' between header and body changes the wire format that the service depends on.
Namespace EsameOnline.ServiceReference
    
    ''' <summary>
    ''' IsWrapped is true, so the six body members below are written inside one wrapper element
    ''' named by WrapperName, in Order from wsToken (0) to foto (5). The EditorBrowsable and
    ''' DebuggerStepThrough attributes only hide the type from some editor listings and make the
    ''' debugger step over its constructors; neither changes the message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoTestConnessioneExt", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetStatoTestConnessioneExtRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        ''' <summary>
        ''' IdTest is a value type, so it can never be Nothing; an instance built with the
        ''' parameterless constructor sends 0 unless the field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IdTest As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public MAC_AddressExt As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public FotoExt_MS As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public FotoExt_Esito As String
        
        ''' <summary>
        ''' The base64Binary data type makes these bytes travel as base64 text, which grows the
        ''' payload by about a third: a 30,000-byte image becomes 40,000 characters in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=5), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public foto() As Byte
        
        ''' <summary>
        ''' Lets the serializer create an empty instance and then fill its fields. Built this way,
        ''' the four strings and foto stay Nothing and IdTest stays 0 until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. foto keeps a reference to the
        ''' caller's array, not a copy, so changing that array before the message is written changes
        ''' what is sent.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal IdTest As Integer, ByVal MAC_AddressExt As String, ByVal FotoExt_MS As String, ByVal FotoExt_Esito As String, ByVal foto() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.IdTest = IdTest
            Me.MAC_AddressExt = MAC_AddressExt
            Me.FotoExt_MS = FotoExt_MS
            Me.FotoExt_Esito = FotoExt_Esito
            Me.foto = foto
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply starts with an Integer result at Order 0. It then carries MAC_AddressExt,
    ''' FotoExt_MS, FotoExt_Esito and foto, with the same names and types that the request sends at
    ''' Orders 2 to 5, here at Orders 1 to 4. These fields are separate from the request object's
    ''' fields, so values the service returns appear only here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStatoTestConnessioneExtResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetStatoTestConnessioneExtResponse
        
        ''' <summary>
        ''' The meaning of this Integer is set by the service. It starts at 0, the Integer default,
        ''' so a 0 does not by itself show whether the reply wrote a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetStatoTestConnessioneExtResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public MAC_AddressExt As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public FotoExt_MS As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public FotoExt_Esito As String
        
        ''' <summary>
        ''' Like the request's foto, this is decoded from base64 text back into raw bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public foto() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional arguments: the three strings share a type, so passing them in the wrong order
        ''' compiles but puts each value under another field's name.
        ''' </summary>
        Public Sub New(ByVal GetStatoTestConnessioneExtResult As Integer, ByVal MAC_AddressExt As String, ByVal FotoExt_MS As String, ByVal FotoExt_Esito As String, ByVal foto() As Byte)
            MyBase.New
            Me.GetStatoTestConnessioneExtResult = GetStatoTestConnessioneExtResult
            Me.MAC_AddressExt = MAC_AddressExt
            Me.FotoExt_MS = FotoExt_MS
            Me.FotoExt_Esito = FotoExt_Esito
            Me.foto = foto
        End Sub
    End Class
    
    ''' <summary>
    ''' Five body members in Order 0 to 4: two token strings, a string array, a base64 photo and a
    ''' Boolean. Unlike the later photo requests, this one sends no myHeader.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetChatMsgCommissioneNonLettiConFotoExt", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetChatMsgCommissioneNonLettiConFotoExtRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' The array is written as one element holding one child per string, in array order, so
        ''' index 0 is serialized first and the service sees the same sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public Messaggi() As String
        
        ''' <summary>
        ''' Base64 encoding applies here too: 1,200 raw bytes become 1,600 characters of text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public fotoExt() As Byte
        
        ''' <summary>
        ''' This Boolean is a value type, so the parameterless constructor leaves it False unless it
        ''' is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public fotoExtBloccata As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal wsToken As String, ByVal ClientToken As String, ByVal Messaggi() As String, ByVal fotoExt() As Byte, ByVal fotoExtBloccata As Boolean)
            MyBase.New
            Me.wsToken = wsToken
            Me.ClientToken = ClientToken
            Me.Messaggi = Messaggi
            Me.fotoExt = fotoExt
            Me.fotoExtBloccata = fotoExtBloccata
        End Sub
    End Class
    
    ''' <summary>
    ''' Every request body member except the two tokens has a counterpart here under the same name:
    ''' Messaggi, fotoExt and fotoExtBloccata at Orders 1 to 3, after the Integer result at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="GetChatMsgCommissioneNonLettiConFotoExtResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetChatMsgCommissioneNonLettiConFotoExtResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetChatMsgCommissioneNonLettiConFotoExtResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public Messaggi() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public fotoExt() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public fotoExtBloccata As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the arrays by reference, as the request constructor does, so the Messaggi and
        ''' fotoExt fields share the arrays that were passed in.
        ''' </summary>
        Public Sub New(ByVal GetChatMsgCommissioneNonLettiConFotoExtResult As Integer, ByVal Messaggi() As String, ByVal fotoExt() As Byte, ByVal fotoExtBloccata As Boolean)
            MyBase.New
            Me.GetChatMsgCommissioneNonLettiConFotoExtResult = GetChatMsgCommissioneNonLettiConFotoExtResult
            Me.Messaggi = Messaggi
            Me.fotoExt = fotoExt
            Me.fotoExtBloccata = fotoExtBloccata
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the two request types above, this one carries myHeader. MessageHeaderAttribute sends
    ''' it in the SOAP header, outside the body Order sequence that runs from 0 to 6 for the other
    ''' seven fields.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUltimeFotoCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetUltimeFotoCandidatoRequest
        
        ''' <summary>
        ''' This is written as its own header element in the same namespace as the body members.
        ''' Turning it into a body member would move it inside the wrapper element and change the
        ''' message the service reads.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As Global.EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public token As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Foto() As Byte
        
        ''' <summary>
        ''' Both photos travel in the same body, so the request grows by both encoded sizes: 60,000
        ''' and 30,000 raw bytes become about 120,000 characters together.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FotoExt() As Byte
        
        ''' <summary>
        ''' Both Booleans come after both arrays, at Orders 5 and 6, not beside the array whose name
        ''' each one echoes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=5)>  _
        Public fotoBloccata As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=6)>  _
        Public fotoExtBloccata As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header comes first, then the body members in their Order. Foto and FotoExt share a
        ''' type, as do the two Booleans, so swapping either pair compiles but sends each value
        ''' under the other's name.
        ''' </summary>
        Public Sub New(ByVal myHeader As Global.EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal token As String, ByVal Foto() As Byte, ByVal FotoExt() As Byte, ByVal fotoBloccata As Boolean, ByVal fotoExtBloccata As Boolean)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.token = token
            Me.Foto = Foto
            Me.FotoExt = FotoExt
            Me.fotoBloccata = fotoBloccata
            Me.fotoExtBloccata = fotoExtBloccata
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply repeats the request's two photos and two Booleans at Orders 1 to 4, after the
    ''' Integer result. The header, wsToken, IpClientCommissione and token are not returned.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUltimeFotoCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GetUltimeFotoCandidatoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetUltimeFotoCandidatoResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Foto() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FotoExt() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public fotoBloccata As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4)>  _
        Public fotoExtBloccata As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same positional risk as the request constructor: Foto and FotoExt, and fotoBloccata and
        ''' fotoExtBloccata, are interchangeable by type.
        ''' </summary>
        Public Sub New(ByVal GetUltimeFotoCandidatoResult As Integer, ByVal Foto() As Byte, ByVal FotoExt() As Byte, ByVal fotoBloccata As Boolean, ByVal fotoExtBloccata As Boolean)
            MyBase.New
            Me.GetUltimeFotoCandidatoResult = GetUltimeFotoCandidatoResult
            Me.Foto = Foto
            Me.FotoExt = FotoExt
            Me.fotoBloccata = fotoBloccata
            Me.fotoExtBloccata = fotoExtBloccata
        End Sub
    End Class
    
    ''' <summary>
    ''' A header plus four body members. Unlike the photo request above, this one has no Booleans,
    ''' and a single byte array named xmlElencoFotoExt closes the body at Order 3.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoFotoExtCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetElencoFotoExtCandidatoRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As Global.EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String
        
        ''' <summary>
        ''' Although the name mentions xml, the field is a byte array sent as base64. The message
        ''' treats its content only as bytes, and nothing here parses or checks any XML inside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlElencoFotoExt() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header comes first, then the three strings and the array in body Order. The strings
        ''' share a type, so their argument positions must match the field order.
        ''' </summary>
        Public Sub New(ByVal myHeader As Global.EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal xmlElencoFotoExt() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.xmlElencoFotoExt = xmlElencoFotoExt
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries the Integer result and a byte array with the same name as the request's
    ''' last body member, decoded from base64 into a new array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetElencoFotoExtCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetElencoFotoExtCandidatoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetElencoFotoExtCandidatoResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public xmlElencoFotoExt() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields; xmlElencoFotoExt keeps the reference that was passed in.
        ''' </summary>
        Public Sub New(ByVal GetElencoFotoExtCandidatoResult As Integer, ByVal xmlElencoFotoExt() As Byte)
            MyBase.New
            Me.GetElencoFotoExtCandidatoResult = GetElencoFotoExtCandidatoResult
            Me.xmlElencoFotoExt = xmlElencoFotoExt
        End Sub
    End Class
    
    ''' <summary>
    ''' No header. TipoFile is an Integer placed at Order 2, before File at Order 3, so the type
    ''' value is written ahead of the file bytes in the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendAllegatoAccettazione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SendAllegatoAccettazioneRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public ClientToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public TipoFile As Integer
        
        ''' <summary>
        ''' Inside this class the field named File takes precedence over System.IO.File, so any code
        ''' added here that needs the IO type must qualify it in full.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public File() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the body Order. File keeps the caller's array reference, not a copy.
        ''' </summary>
        Public Sub New(ByVal wsToken As String, ByVal ClientToken As String, ByVal TipoFile As Integer, ByVal File() As Byte)
            MyBase.New
            Me.wsToken = wsToken
            Me.ClientToken = ClientToken
            Me.TipoFile = TipoFile
            Me.File = File
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds only an Integer, so this operation returns no data beyond that single value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendAllegatoAccettazioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SendAllegatoAccettazioneResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendAllegatoAccettazioneResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendAllegatoAccettazioneResult As Integer)
            MyBase.New
            Me.SendAllegatoAccettazioneResult = SendAllegatoAccettazioneResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Along with the header and the same three strings used by the other header requests, this
    ''' request sends TipoFile and its own File array at Order 4, even though the response also
    ''' carries a File.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllegatoAccettazione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetAllegatoAccettazioneRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As Global.EsameOnline.ServiceReference.myHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=2)>  _
        Public ClientToken As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=3)>  _
        Public TipoFile As Integer
        
        ''' <summary>
        ''' This field is base64-encoded on the way out, just as the response's File is decoded on
        ''' the way back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public File() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six positional arguments, header first. wsToken, IpClientCommissione and ClientToken are
        ''' all strings, so their order must match the parameter list.
        ''' </summary>
        Public Sub New(ByVal myHeader As Global.EsameOnline.ServiceReference.myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal ClientToken As String, ByVal TipoFile As Integer, ByVal File() As Byte)
            MyBase.New
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.ClientToken = ClientToken
            Me.TipoFile = TipoFile
            Me.File = File
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries the Integer result and a File decoded from base64 into a byte array.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllegatoAccettazioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetAllegatoAccettazioneResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetAllegatoAccettazioneResult As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public File() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields; File keeps the reference that was passed in.
        ''' </summary>
        Public Sub New(ByVal GetAllegatoAccettazioneResult As Integer, ByVal File() As Byte)
            MyBase.New
            Me.GetAllegatoAccettazioneResult = GetAllegatoAccettazioneResult
            Me.File = File
        End Sub
    End Class
    
    ''' <summary>
    ''' Two body members only: a username string and a base64 log. There is no wsToken, ClientToken
    ''' or header, unlike most other requests here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendLogClientCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SendLogClientCandidatoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public username As String
        
        ''' <summary>
        ''' The log travels as base64 text: a 1,500-byte log becomes 2,000 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public LogClient() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal LogClient() As Byte)
            MyBase.New
            Me.username = username
            Me.LogClient = LogClient
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply holds only an Integer result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendLogClientCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SendLogClientCandidatoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public SendLogClientCandidatoResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendLogClientCandidatoResult As Integer)
            MyBase.New
            Me.SendLogClientCandidatoResult = SendLogClientCandidatoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only myHeader and has no body members, so the wrapper element named test goes out
    ''' empty inside the body, with the header as the only data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="test", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class testRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://www.ixnotro.it/")>  _
        Public myHeader As Global.EsameOnline.ServiceReference.myHeader
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets only the header; there is nothing else to assign.
        ''' </summary>
        Public Sub New(ByVal myHeader As Global.EsameOnline.ServiceReference.myHeader)
            MyBase.New
            Me.myHeader = myHeader
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike every other response here, its single result is a String rather than an Integer. An
    ''' instance from the parameterless constructor holds Nothing until the reply fills it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="testResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class testResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://www.ixnotro.it/", Order:=0)>  _
        Public testResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal testResult As String)
            MyBase.New
            Me.testResult = testResult
        End Sub
    End Class
    
End Namespace
