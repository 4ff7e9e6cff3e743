' Uses TaldeVel as a COM client does: created by its ProgId, called late bound.
' Example.exe NUMBER HOST prints MalZwo(NUMBER), durchzwo(NUMBER) and Ping(HOST), one per line.
Module Program

    Sub Main(ByVal args() As String)
        Dim com As Object = CreateObject("ECdotNet.TaldeVel")
        Console.WriteLine(com.MalZwo(args(0)))
        Console.WriteLine(com.durchzwo(args(0)))
        Console.WriteLine(com.Ping(args(1)))
    End Sub

End Module
