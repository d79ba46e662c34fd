''' <summary>S1-S4: the start, the login and the main window.</summary>
Public Class StartTests
    <Fact>
    Public Sub LoginOpensMainWindowWithUserName()
        Dim p = Ui.Login()
        Assert.True(p IsNot Nothing, mdlGral.login.lblmsg.Text & " | " & String.Join(" | ", Ui.Messages))
        Assert.Equal("admin", Usuario)
        Assert.True(p.Visible)
    End Sub
End Class
