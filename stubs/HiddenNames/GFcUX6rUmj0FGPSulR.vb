' Plain stand-in, not the real lookup: the code's own lookup of its hidden resource names is not
' here. It exists so the library builds; it decodes nothing, holds no names and refuses every call.
Namespace Fmu9M4HuJoLbj3h9sm
Friend NotInheritable Class GFcUX6rUmj0FGPSulR

    Public Shared Function DoK6W55hLs(ByVal n As Integer) As String
        Throw New NotSupportedException("Hidden resource name " & n & " is not available: this lookup is a stand-in.")
    End Function

End Class
End Namespace
