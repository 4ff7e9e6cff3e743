' The form's jobs, each through a shown Form1 with its real controls.

Public Class Form1Tests

    ''' <summary>
    ''' These tests run SyneDex's Form1 the way a user would: set txtName, click the named button,
    ''' and read lblMsg, all through ClickOn. The Notes test uses a fresh temporary folder as its
    ''' working directory, because GetDatabase resolves names.nsf against that directory. It runs
    ''' twice: once with a file whose first line is the title, then with a directory of that name,
    ''' so the read fails and the form should show that error's message.
    ''' </summary>
    Private Function ClickOn(ByVal Button As String, ByVal Text As String) As String
        Using f As New SyneDex.Form1
            ' PerformClick raises Click only on a selectable, and so visible, button, which is why
            ' the form is shown first.
            f.Show()
            f.Controls("txtName").Text = Text
            CType(f.Controls(Button), Button).PerformClick()
            Return f.Controls("lblMsg").Text
        End Using
    End Function

    <Fact> Public Sub ClickMeGreets()
        Assert.Equal("Hallo Anna", ClickOn("btnClickMe", "Anna"))
    End Sub

    <Fact> Public Sub PingTellsWhetherTheHostAnswers()
        Assert.Equal("True", ClickOn("btnPing", "localhost"))
        ' An empty host is expected to give "False", not an exception.
        Assert.Equal("False", ClickOn("btnPing", ""))
    End Sub

    <Fact> Public Sub DivisionHalvesOrSaysThereIsNoNumber()
        Assert.Equal("3.5", ClickOn("btnDivision", "7"))
        Assert.Equal("Keine Zahl angegeben!", ClickOn("btnDivision", "abc"))
    End Sub

    <Fact> Public Sub NotesShowsUserAndAddressBookTitleOrTheError()
        Dim Home As String = Environment.CurrentDirectory
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Try
            Environment.CurrentDirectory = Folder
            IO.File.WriteAllText("names.nsf", "Adressbuch" & vbLf & "Eintrag")
            Assert.Equal(Environment.UserName & " - Adressbuch", ClickOn("btnNotes", ""))

            IO.File.Delete("names.nsf")
            ' The expected text comes from the same failing read, so the test does not hard-code a
            ' platform message.
            IO.Directory.CreateDirectory("names.nsf")
            Dim Message As String = ""
            Try
                IO.File.ReadAllText("names.nsf")
            Catch ex As Exception
                Message = ex.Message
            End Try
            Assert.Equal(Message, ClickOn("btnNotes", ""))
        Finally
            ' Restoring the directory first keeps later tests from running inside the deleted
            ' folder.
            Environment.CurrentDirectory = Home
            IO.Directory.Delete(Folder, True)
        End Try
    End Sub

End Class
