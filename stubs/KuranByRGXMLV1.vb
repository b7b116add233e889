' STAND-IN for the activation web service (a licence server), which cannot be had here.
' It is compiled into the app in place of the web reference that LoginForm1 calls. It always
' refuses: it never hands out an activation code, so the program stays unregistered.
Namespace KuranByRGXMLV1

    Public Class KuranByRGXMLV1
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Refuses every request: the answer is always empty, never a code.
        ''' </summary>
        Public Function CreateMyActivationCode_v1(ByVal fullName As String, ByVal eMail As String) As String
            Return String.Empty
        End Function

    End Class
End Namespace
