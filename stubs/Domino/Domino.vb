' Stand-in for Lotus Notes' Domino classes, which can't be had here: only the members that
' SyneDex's Form1 calls. There is no Domino server; a database is a local text file in the
' working directory (the Notes data folder), and its first line is the database's title.

Public Class NotesSession

    Private UserName As String

    Public Sub Initialize(ByVal Password As String)
        ' Notes reads the identity from the user's ID file; here it is the user running the program.
        UserName = Environment.UserName
    End Sub

    Public ReadOnly Property CommonUserName() As String
        Get
            Return UserName
        End Get
    End Property

    Public Function GetDatabase(ByVal Server As String, ByVal DbFile As String, ByVal CreateOnFail As Boolean) As NotesDatabase
        If Server <> "" Then Throw New NotSupportedException("No Domino server here: " & Server)
        If CreateOnFail AndAlso Not IO.File.Exists(DbFile) Then IO.File.WriteAllText(DbFile, "")
        Return New NotesDatabase(IO.Path.GetFullPath(DbFile))
    End Function

End Class

Public Class NotesDatabase

    Private FilePath As String

    Friend Sub New(ByVal FilePath As String)
        Me.FilePath = FilePath
    End Sub

    Public ReadOnly Property Title() As String
        Get
            Using r As New IO.StreamReader(FilePath)
                Dim First As String = r.ReadLine()
                If First Is Nothing Then Return ""
                Return First
            End Using
        End Get
    End Property

End Class
