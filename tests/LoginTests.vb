''' <summary>
''' The login: F_Login.Valid without messages, as the menus and the settings ask for a level. Each
''' user row is "name|password|levels".
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub Valid_PassesAListedLevel_RefusesAnUnlistedOneWithItsReason_AndAWrongPassword()
        TestEnv.Init()
        Dim saved() As String = {oINI.Pass00, oINI.Pass06}
        oINI.Pass00 = "Chief|chief-pw|0123"
        oINI.Pass06 = "Operator|op-pw|12"
        Try
            With My.Forms.F_Login
                Assert.True(.Valid(" chief-pw ", "3", False))
                Assert.Equal({"Chief", ""}, { .User, .SM_Fehler})
                Assert.False(.Valid("op-pw", "3", False))
                Assert.Equal({"", "You do not have the authorization for level 3 login"}, { .User, .SM_Fehler})
                Assert.False(.Valid("chief", "3", False))
                Assert.Equal({"", ""}, { .User, .SM_Fehler})
            End With
        Finally
            oINI.Pass00 = saved(0)
            oINI.Pass06 = saved(1)
        End Try
    End Sub
End Class
