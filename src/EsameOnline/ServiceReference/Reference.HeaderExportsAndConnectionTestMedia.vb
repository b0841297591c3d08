' Defines the message shapes a client uses to call a SOAP service. The service exports a
' candidate's questionnaire, log and chat as byte arrays, and it receives photo, audio, audio-wave
' image and log uploads for a connection test. Each request and response is a wrapped message
' contract: its body members are written in ascending Order inside one wrapper element named by
' WrapperName. Each reply puts an Integer result first, ahead of any returned bytes or name. The
' three export requests also carry a myHeader instance in the SOAP header, so its NomeDB value and
' any extra XML attributes travel outside the body. Every class is a plain holder with a
' parameterless constructor for the serializer and a full constructor that assigns each argument
' straight to its member, with no checks.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace EsameOnline.ServiceReference
    
    ''' <summary>
    ''' Serializable header type bound to the XML type namespace given here. Because it implements
    ''' INotifyPropertyChanged, any listener can observe edits to the header before a request
    ''' carrying it is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ixnotro.it/")>  _
    Public Class myHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for NomeDB. It stays Nothing until assigned, and the XML serializer then
        ''' leaves the NomeDB element out of the header.
        ''' </summary>
        Private strNomeDBField As String
        
        ''' <summary>
        ''' Receives every XML attribute on the header element that has no matching property.
        ''' Attributes of that kind therefore survive a round trip through deserialization and
        ''' serialization instead of being dropped.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        ''' <summary>
        ''' Raised by both property setters through RaisePropertyChanged, with the property name
        ''' passed as a literal string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NomeDB() As String
            Get
                ' Plain read with no side effects, so reading NomeDB never raises PropertyChanged.
                Return Me.strNomeDBField
            End Get
            Set
                ' The value is stored before the notice goes out, so a handler that reads NomeDB
                ' already sees the new value. The notice is raised even when the new value equals
                ' the old one.
                Me.strNomeDBField = value
                ' This literal must match the property name exactly, or listeners that filter by
                ' name will miss the change. Renaming the property means changing this string as
                ' well.
                Me.RaisePropertyChanged("NomeDB")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                ' Returns the stored array itself, so a caller that edits its elements changes the
                ' header directly without passing through the setter and without raising any
                ' notice.
                Return Me.anyAttrField
            End Get
            Set
                ' Only replacing the whole array counts as a change here. Assigning Nothing clears
                ' the captured attributes, and the serializer then writes none.
                Me.anyAttrField = value
                ' Raised after the field is updated, matching the order used by NomeDB.
                Me.RaisePropertyChanged("AnyAttr")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived type can raise notices for its own properties through the same
        ''' PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Attached handlers run synchronously on the setter's thread before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EsportaQuestionarioCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class EsportaQuestionarioCandidatoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3)>  _
        Public StampaAllQuest As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileByte() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=5)>  _
        Public Nominativo As String
        
        '''<remarks/>
        Public Sub New()
            ' Used when the message is built without arguments, for example during
            ' deserialization. Until they are assigned, the strings, myHeader and FileByte hold
            ' Nothing and StampaAllQuest holds False.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal Token As String, ByVal StampaAllQuest As Boolean, ByVal FileByte() As Byte, ByVal Nominativo As String)
            ' Inside the EsportaQuestionarioCandidato wrapper, the body is written in Order 0 to
            ' 5: wsToken, IpClientCommissione, Token, StampaAllQuest, FileByte, Nominativo.
            ' myHeader alone goes to the SOAP header.
            MyBase.New
            ' Stored by reference, so edits made to the same myHeader object before sending show
            ' up in this request.
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.Token = Token
            ' A Boolean is always written, so an unset flag goes out as false rather than being
            ' left out.
            Me.StampaAllQuest = StampaAllQuest
            ' The caller's array is stored, not copied, so changing it before the call changes
            ' what is sent. As base64Binary text, every 3 bytes become 4 characters, so a
            ' 30,000-byte file travels as 40,000 characters.
            Me.FileByte = FileByte
            ' Nominativo is the last body member at Order 5, so it follows the file bytes inside
            ' the wrapper.
            Me.Nominativo = Nominativo
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EsportaQuestionarioCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class EsportaQuestionarioCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public EsportaQuestionarioCandidatoResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileByte() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Nominativo As String
        
        '''<remarks/>
        Public Sub New()
            ' Used when the reply is read. The result stays 0, and FileByte and Nominativo stay
            ' Nothing, unless the reply supplies them.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal EsportaQuestionarioCandidatoResult As Integer, ByVal FileByte() As Byte, ByVal Nominativo As String)
            ' The reply wrapper EsportaQuestionarioCandidatoResponse holds the Integer result at
            ' Order 0, then FileByte and Nominativo. This reply class declares no header member.
            MyBase.New
            ' An Integer is a value type, so this member always has a number, and 0 cannot be told
            ' apart from a result that was never set.
            Me.EsportaQuestionarioCandidatoResult = EsportaQuestionarioCandidatoResult
            ' Stored by reference like the request's FileByte; a caller that wants to keep the
            ' bytes unchanged should copy them before editing.
            Me.FileByte = FileByte
            Me.Nominativo = Nominativo
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EsportaLogCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class EsportaLogCandidatoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3)>  _
        Public StampaAllLog As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileByte() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=5)>  _
        Public Nominativo As String
        
        '''<remarks/>
        Public Sub New()
            ' Starts with the same defaults as the questionnaire request. The flag here is
            ' StampaAllLog, which is False until assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal Token As String, ByVal StampaAllLog As Boolean, ByVal FileByte() As Byte, ByVal Nominativo As String)
            ' Same layout as the questionnaire request, except that StampaAllLog sits at Order 3
            ' and the wrapper element is named EsportaLogCandidato.
            MyBase.New
            ' Sent in the SOAP header, not in the body, so the body members keep their Order
            ' numbers 0 to 5 without counting the header.
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.Token = Token
            ' Written as an explicit true or false element at Order 3, between Token and FileByte.
            Me.StampaAllLog = StampaAllLog
            ' Encoded as base64Binary text like the other byte payloads, with the array stored by
            ' reference.
            Me.FileByte = FileByte
            Me.Nominativo = Nominativo
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the log export. It has the same three-member layout as the questionnaire reply,
    ''' with EsportaLogCandidatoResult at Order 0 inside an EsportaLogCandidatoResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EsportaLogCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class EsportaLogCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public EsportaLogCandidatoResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileByte() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Nominativo As String
        
        '''<remarks/>
        Public Sub New()
            ' Defaults: result 0, and FileByte and Nominativo Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal EsportaLogCandidatoResult As Integer, ByVal FileByte() As Byte, ByVal Nominativo As String)
            ' Assigns the three members in their body Order. The constructor does not enforce that
            ' order; only the Order values on the members do.
            MyBase.New
            Me.EsportaLogCandidatoResult = EsportaLogCandidatoResult
            ' Holds the caller's array itself, not a copy.
            Me.FileByte = FileByte
            Me.Nominativo = Nominativo
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EsportaChatCandidato", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class EsportaChatCandidatoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.ixnotro.it/")>  _
        Public myHeader As myHeader
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Token As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3)>  _
        Public StampaAllLog As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileByte() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=5)>  _
        Public Nominativo As String
        
        '''<remarks/>
        Public Sub New()
            ' Defaults match the log request: Nothing for references and False for StampaAllLog.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal myHeader As myHeader, ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal Token As String, ByVal StampaAllLog As Boolean, ByVal FileByte() As Byte, ByVal Nominativo As String)
            ' The members are the same as in the log request, StampaAllLog included. Only the
            ' wrapper element name EsportaChatCandidato tells the two messages apart on the wire.
            MyBase.New
            ' Header value for the chat export, carried in the SOAP header like the other two
            ' export requests.
            Me.myHeader = myHeader
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.Token = Token
            ' Same flag name and position as in the log request, written at Order 3.
            Me.StampaAllLog = StampaAllLog
            ' Byte payload at Order 4, written as base64Binary text.
            Me.FileByte = FileByte
            ' Final body member at Order 5.
            Me.Nominativo = Nominativo
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EsportaChatCandidatoResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class EsportaChatCandidatoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public EsportaChatCandidatoResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public FileByte() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public Nominativo As String
        
        '''<remarks/>
        Public Sub New()
            ' Defaults: EsportaChatCandidatoResult 0, with no bytes or name.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal EsportaChatCandidatoResult As Integer, ByVal FileByte() As Byte, ByVal Nominativo As String)
            ' The reply wrapper is EsportaChatCandidatoResponse, with the result at Order 0, the
            ' bytes at Order 1 and the name at Order 2.
            MyBase.New
            Me.EsportaChatCandidatoResult = EsportaChatCandidatoResult
            ' Stored by reference; editing this array later alters the reply object it belongs to.
            Me.FileByte = FileByte
            Me.Nominativo = Nominativo
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFotoTestConnessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetFotoTestConnessioneRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public IdTest As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3)>  _
        Public ProgressivoFoto As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Foto() As Byte
        
        '''<remarks/>
        Public Sub New()
            ' This request declares no myHeader member, so it places nothing in the SOAP header
            ' and nothing travels outside the body. IdTest and ProgressivoFoto start at 0, and
            ' Foto starts as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal IdTest As Integer, ByVal ProgressivoFoto As Integer, ByVal Foto() As Byte)
            ' Inside the GetFotoTestConnessione wrapper, the body order is wsToken,
            ' IpClientCommissione, IdTest, ProgressivoFoto, Foto. There is no Token member, unlike
            ' the export requests.
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            ' An Integer is always serialized, so leaving IdTest unset sends 0 rather than
            ' omitting the element.
            Me.IdTest = IdTest
            ' Also always written. Two calls with the same IdTest differ on the wire only through
            ' this number and the photo bytes, for example IdTest 5 with ProgressivoFoto 1 and
            ' then 2.
            Me.ProgressivoFoto = ProgressivoFoto
            ' Photo bytes sent last at Order 4 as base64Binary. The array reference is kept, not
            ' copied.
            Me.Foto = Foto
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFotoTestConnessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetFotoTestConnessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetFotoTestConnessioneResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Foto() As Byte
        
        '''<remarks/>
        Public Sub New()
            ' Used when reading the photo reply; the result starts at 0 and Foto at Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetFotoTestConnessioneResult As Integer, ByVal Foto() As Byte)
            ' Two-member reply in a GetFotoTestConnessioneResponse wrapper: the result at Order 0,
            ' then the photo bytes at Order 1.
            MyBase.New
            Me.GetFotoTestConnessioneResult = GetFotoTestConnessioneResult
            ' The reply may carry photo bytes back; the reference is stored as given.
            Me.Foto = Foto
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAudioTestConnessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetAudioTestConnessioneRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public IdTest As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Audio() As Byte
        
        '''<remarks/>
        Public Sub New()
            ' Defaults: Nothing for both strings and Audio, and 0 for IdTest.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal IdTest As Integer, ByVal Audio() As Byte)
            ' Four body members in a GetAudioTestConnessione wrapper: wsToken,
            ' IpClientCommissione, IdTest, Audio. There is no sequence number like ProgressivoFoto
            ' and no header.
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.IdTest = IdTest
            ' Audio bytes at Order 3, written as base64Binary. At 4 characters per 3 bytes, a
            ' 9,000-byte clip becomes 12,000 characters.
            Me.Audio = Audio
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAudioTestConnessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetAudioTestConnessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetAudioTestConnessioneResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Audio() As Byte
        
        '''<remarks/>
        Public Sub New()
            ' Defaults: result 0 and Audio Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetAudioTestConnessioneResult As Integer, ByVal Audio() As Byte)
            ' Reply in a GetAudioTestConnessioneResponse wrapper, with the Integer result first
            ' and the audio bytes second.
            MyBase.New
            Me.GetAudioTestConnessioneResult = GetAudioTestConnessioneResult
            ' Stored by reference, as in every other byte member of these messages.
            Me.Audio = Audio
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImgAudioWaveTestConnessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetImgAudioWaveTestConnessioneRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public IdTest As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public WaveImage() As Byte
        
        '''<remarks/>
        Public Sub New()
            ' Defaults: Nothing for both strings and WaveImage, and 0 for IdTest.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal IdTest As Integer, ByVal WaveImage() As Byte)
            ' Same four-slot layout as the audio request, but the wrapper is
            ' GetImgAudioWaveTestConnessione and the byte member at Order 3 is WaveImage.
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            Me.IdTest = IdTest
            ' Image bytes go out as base64Binary text, with the caller's array kept by reference.
            Me.WaveImage = WaveImage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetImgAudioWaveTestConnessioneResponse", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetImgAudioWaveTestConnessioneResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public GetImgAudioWaveTestConnessioneResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public WaveImage() As Byte
        
        '''<remarks/>
        Public Sub New()
            ' Defaults: result 0 and WaveImage Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal GetImgAudioWaveTestConnessioneResult As Integer, ByVal WaveImage() As Byte)
            ' Reply in a GetImgAudioWaveTestConnessioneResponse wrapper, with the Integer result
            ' at Order 0 and WaveImage at Order 1.
            MyBase.New
            Me.GetImgAudioWaveTestConnessioneResult = GetImgAudioWaveTestConnessioneResult
            ' Holds whatever image bytes the reply carried, by reference.
            Me.WaveImage = WaveImage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLogTestConnessione", WrapperNamespace:="http://www.ixnotro.it/", IsWrapped:=true)>  _
    Public Class GetLogTestConnessioneRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=0)>  _
        Public wsToken As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=1)>  _
        Public IpClientCommissione As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=2)>  _
        Public IdTest As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.ixnotro.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public LogFile() As Byte
        
        '''<remarks/>
        Public Sub New()
            ' Defaults: Nothing for both strings and LogFile, and 0 for IdTest.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal wsToken As String, ByVal IpClientCommissione As String, ByVal IdTest As Integer, ByVal LogFile() As Byte)
            ' Body order inside the GetLogTestConnessione wrapper: wsToken, IpClientCommissione,
            ' IdTest, LogFile. Like the other connection-test requests, it has no SOAP header
            ' member.
            MyBase.New
            Me.wsToken = wsToken
            Me.IpClientCommissione = IpClientCommissione
            ' Written even when left at 0, because an Integer member cannot be omitted by the
            ' serializer.
            Me.IdTest = IdTest
            ' Log content at Order 3 as base64Binary, stored by reference, so the caller should
            ' not reuse the array before the call completes.
            Me.LogFile = LogFile
        End Sub
    End Class
    
End Namespace
