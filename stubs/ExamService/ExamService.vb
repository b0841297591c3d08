' Plain stand-in for the exam web service, a server that can't be had here. It answers every
' operation of ServiceSoap in the service's one namespace, faulting an action outside it, with the
' project's own response contract: it keeps the last value received under each request member's
' name and hands it back in later responses under that name.
' Start: mono ExamService.exe http://127.0.0.1:PORT/
Namespace ExamService

<ServiceContract>
Public Interface IExamService
    <OperationContract(Action:="*", ReplyAction:="*")>
    Function Answer(ByVal request As Message) As Message
End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class ExamService
    Implements IExamService

    Private Const ServiceNamespace As String = "http://www.ixnotro.it/"
    Private ReadOnly kept As New Dictionary(Of String, Object)

    Public Function Answer(ByVal request As Message) As Message Implements IExamService.Answer
        Dim action As String = request.Headers.Action
        If Not action.StartsWith(ServiceNamespace) Then Throw New FaultException("No operation for action " & action)
        Dim operation As String = action.Substring(action.LastIndexOf("/"c) + 1)
        Dim contracts As Reflection.Assembly = GetType(EsameOnline.ServiceReference.ServiceSoap).Assembly
        Dim requestType As Type = contracts.GetType("EsameOnline.ServiceReference." & operation & "Request", True)
        Dim responseType As Type = contracts.GetType("EsameOnline.ServiceReference." & operation & "Response", True)
        Dim received As Object = TypedMessageConverter.Create(requestType, action, New XmlSerializerFormatAttribute()).FromMessage(request)
        Dim tokenField As Reflection.FieldInfo = requestType.GetField("wsToken")
        Dim refused As Boolean = tokenField IsNot Nothing AndAlso String.IsNullOrEmpty(CStr(tokenField.GetValue(received)))
        Dim reply As Object = Activator.CreateInstance(responseType)
        Dim result As Object = Nothing
        SyncLock kept
            If Not refused Then
                For Each field As Reflection.FieldInfo In requestType.GetFields()
                    Dim value As Object = field.GetValue(received)
                    If value IsNot Nothing Then kept(field.Name) = value
                Next
            End If
            For Each field As Reflection.FieldInfo In responseType.GetFields()
                If field.Name = operation & "Result" Then
                    result = ResultFor(field.FieldType, operation, refused)
                    field.SetValue(reply, result)
                ElseIf kept.ContainsKey(field.Name) AndAlso field.FieldType.IsInstanceOfType(kept(field.Name)) Then
                    field.SetValue(reply, kept(field.Name))
                End If
            Next
        End SyncLock
        Console.WriteLine(operation & ": " & If(TypeOf result Is Byte(), CType(result, Byte()).Length & " bytes", CStr(result)))
        Return TypedMessageConverter.Create(responseType, action & "Response", New XmlSerializerFormatAttribute()).ToMessage(reply, request.Version)
    End Function

    Private Shared Function ResultFor(ByVal resultType As Type, ByVal operation As String, ByVal refused As Boolean) As Object
        If resultType Is GetType(Integer) Then Return If(refused, -1, 0)
        If resultType Is GetType(Date) Then Return Date.Now
        If resultType Is GetType(Boolean) Then Return True
        If resultType Is GetType(String) Then Return operation
        If resultType Is GetType(Byte()) Then Return New Byte(1023) {}
        Throw New NotSupportedException(resultType.Name)
    End Function

End Class

Public Module ExamServiceHost

    ''' <summary>
    ''' Opens the stand-in at address over BasicHttpBinding; the caller closes the host.
    ''' </summary>
    Public Function Open(ByVal address As String) As ServiceHost
        Dim binding As New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue, .ReaderQuotas = Xml.XmlDictionaryReaderQuotas.Max}
        Dim host As New ServiceHost(New ExamService())
        host.AddServiceEndpoint(GetType(IExamService), binding, address)
        host.Open()
        Return host
    End Function

    Sub Main(ByVal args() As String)
        Dim host As ServiceHost = Open(args(0))
        Console.WriteLine("Listening on " & host.Description.Endpoints(0).Address.Uri.ToString())
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module

End Namespace
