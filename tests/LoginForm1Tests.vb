' The forms share Module1's globals, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LoginForm1Tests

    <Fact>
    Public Sub RightPasswordSetsSessionCodeAndUserId()
        UserId = Nothing
        SessionCode = Nothing
        Dim LF = SignIn()
        Assert.Equal("1001", UserId)
        Assert.Matches("^[0-9a-f]{32}$", SessionCode)
        Assert.False(LF.Visible)
    End Sub

End Class
