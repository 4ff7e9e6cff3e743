Public Class TaldeVel

    Public Function MalZwo(ByVal x As Integer) As Integer
        Return (2 * x)
    End Function

    Public Function Ping(ByVal Host As String) As Boolean
        If Host = "" Then Return False
        Try
            Return My.Computer.Network.Ping(Host)
        Catch e As Exception
            Return False
        End Try

    End Function

    ' Wenn von außen auf Shared-Funktionen von Instanzvariablen zugegriffen wird, werden diese im Hintergrund über eine Instanz abgewickelt
    ' In Shared-Funktionen aber fällt das weg, da es ja keine Instanz gibt, daher kann da nicht mehr von "Me" gesprochen werden
    Public Shared Function durchzwo(ByVal x As Integer) As Double
        ' / always divides as Double, so odd numbers keep the half: 7 gives 3.5.
        Return (x / 2)
    End Function


End Class
