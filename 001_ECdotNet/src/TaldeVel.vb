Imports System.EnterpriseServices 'File, The object is an ServicedComponent from the Enterprise Services namespace

<ComClass()> Public Class TaldeVel
 Inherits ServicedComponent 'With this declaration the Component is from Type ServicedComponent

Public Function MalZwo(ByVal x As Integer) As Integer

        Return 2 * x

End Function

Public Function Ping(ByVal Host As String) As Boolean

        ' Also catches Nothing, which VB treats as equal to "".
        If Host = "" Then Return False
        Try
            Return My.Computer.Network.Ping(Host)
        Catch ex As Exception
            Return False
        End Try

End Function

Public Function durchzwo(ByVal x As Integer) As Double

        ' "/" gives a Double, so 3 returns 1.5; "\" would truncate to 1.
        Return x / 2

End Function

End Class
