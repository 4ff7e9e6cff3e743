' Each button handler writes one result to lblMsg: a greeting, the Notes user name and
' address-book title, a ping outcome, or half of the number in txtName.
Imports Domino
Public Class Form1

    Private Sub btnClickMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClickMe.Click
        'Hallo wird ausgegeben und am Ende zu dem Text in lblMsg noch der Inhalt von txtName hinzugefügt
        lblMsg.Text = "Hallo " & txtName.Text
    End Sub

    Private Sub btnNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotes.Click
        Try
            Dim s As New NotesSession
            s.Initialize("")
            lblMsg.Text = s.CommonUserName
            Dim db As NotesDatabase = s.GetDatabase("", "names.nsf", True)
            lblMsg.Text = lblMsg.Text & " - " & db.Title
            db = Nothing
            s = Nothing
        Catch ex As Exception
            ' A failure in the session or the database step shows the exception text instead.
            lblMsg.Text = ex.Message
        End Try
    End Sub


    Private Sub btnPing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPing.Click
        Dim com As New TaldeVel
        ' Ping returns False for an empty host or on any exception, so the label shows True or
        ' False.
        lblMsg.Text = com.Ping(txtName.Text).ToString
    End Sub

    Private Sub btnDivision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivision.Click
        Try
            ' The text converts implicitly to Integer: "7" gives 3.5, and non-numeric text throws
            ' into the Catch.
            lblMsg.Text = TaldeVel.durchzwo(txtName.Text)
        Catch ex As Exception
            lblMsg.Text = "Keine Zahl angegeben!"
        End Try
    End Sub

End Class
