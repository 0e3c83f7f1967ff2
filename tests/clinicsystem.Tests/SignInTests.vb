Public Class SignInTests

    Public Sub New()
        Db.Use()
    End Sub

    Private Function SignIn(ByVal user As String, ByVal password As String) As login
        Dim f As New login
        Ui.Run(Sub()
                   f.Show()
                   f.UsernameTextBox.Text = user
                   f.PasswordTextBox.Text = password
                   f.OK.PerformClick()
               End Sub)
        Return f
    End Function

    <Fact>
    Public Sub RightAccountSignsIn()
        Dim f As login = SignIn("admin", "admin")
        Assert.Equal(1, appvar.user_table.Rows.Count)
        Assert.Equal(1.0, appvar.emp_num)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub WrongPasswordTakesATry()
        Using f As login = SignIn("admin", "wrong")
            Assert.Contains("لديك4", Ui.Messages.Single())
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub InactiveAccountIsRefused()
        Db.Execute("INSERT INTO CLINIC_STUFF_TABLE VALUES ('51', 'موظف سابق', 'ممرض', 2, 'old', 'former', 0)")
        Using f As login = SignIn("former", "old")
            Assert.Equal("هذا الموظف لم يعد يعمل في العيادة", Ui.Messages.Single())
            Assert.Equal(0, appvar.user_table.Rows.Count)
        End Using
    End Sub
End Class
