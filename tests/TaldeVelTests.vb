' ECdotNet's COM+ component, called as a client of the library calls it.
Public Class TaldeVelTests

    <Fact> Public Sub MalZwoDoubles()
        Assert.Equal(42, New ECdotNet.TaldeVel().MalZwo(21))
    End Sub

    <Fact> Public Sub DurchzwoKeepsTheHalf()
        Assert.Equal(3.5, New ECdotNet.TaldeVel().durchzwo(7))
    End Sub

    <Fact> Public Sub PingTellsWhetherTheHostAnswers()
        Assert.True(New ECdotNet.TaldeVel().Ping("localhost"))
        Assert.False(New ECdotNet.TaldeVel().Ping(""))
    End Sub

End Class
