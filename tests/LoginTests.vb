''' <summary>
''' Tests Form1's login: the right password hides Form1 and shows Form7, and a wrong one shows one
''' message and empties the field.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub RightPasswordOpensTheMainScreen()
        OnScreen(
            Sub()
                LogIn()
                Assert.False(Forms.Form1.Visible)
                Assert.True(Forms.Form7.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordSaysSoAndEmptiesTheField()
        OnScreen(
            Sub()
                Forms.Form1.Show()
                Forms.Form1.pass.Text = "1234"
                Assert.Equal({"كلمة المرور خاطئة  "}, Answering(Sub() Forms.Form1.Button1.PerformClick()))
                Assert.True(Forms.Form1.Visible)
                Assert.False(Forms.Form7.Visible)
                ' After the wrong password the field is cleared and Form1 stays up.
                Assert.Equal("", Forms.Form1.pass.Text)
            End Sub)
    End Sub
End Class
