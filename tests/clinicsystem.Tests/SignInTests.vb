Imports System.Reflection

''' <summary>
''' The constructor points each test at the test database before any form is built.
''' </summary>
Public Class SignInTests

    Public Sub New()
        Db.Use()
    End Sub

    ''' <summary>
    ''' Returns the form undisposed; the caller inspects it, and disposes it where needed.
    ''' </summary>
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
        ' A good sign-in leaves exactly one row, sets emp_num to 1 for admin, and hides the form
        ' without closing it.
        Assert.Equal(1, appvar.user_table.Rows.Count)
        Assert.Equal(1.0, appvar.emp_num)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub FiveWrongPasswordsEndSignIn()
        Dim f As New login
        Ui.Run(Sub()
                   f.Show()
                   For i As Integer = 1 To 5
                       f.UsernameTextBox.Text = "admin"
                       f.PasswordTextBox.Text = "wrong"
                       f.OK.PerformClick()
                   Next
               End Sub)
        ' After the first of five wrong tries the message carries 4, and after the fifth the form
        ' is disposed.
        Assert.Contains("لديك4", Ui.Messages.First())
        Assert.Equal(5, Ui.Messages.Count)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub UnreachableDatabaseOpensSettingsThatAreKept()
        Dim settings = Global.clinic_system.My.MySettings.Default
        ' This must run before the settings are first read, so that the provider uses the
        ' redirected files.
        Dim userConfig As String = UseProgramConfig(settings)
        ' An unreachable port with a one-second timeout makes the login's connection fail, which
        ' brings up the settings screen.
        settings.clinicDatabaseConnectionString = "Data Source=127.0.0.1,1;Initial Catalog=clinicDatabase;User ID=sa;Password=clinic;Connect Timeout=1"
        Dim server As String = "127.0.0.1," & Environment.GetEnvironmentVariable("CLINIC_TEST_PORT")
        Ui.Answer(Of setting)(Sub(f)
                                  f.ServerTxt.Text = server
                                  f.SaveBtn.PerformClick()
                              End Sub)
        Ui.Run(Sub() Call New login().Show())
        ' Reload drops the in-memory values and reads the saved config again, so the checks see
        ' only what the settings screen stored.
        settings.Reload()
        Assert.Contains("Data Source=" & server & ";", settings.clinicDatabaseConnectionString)
        Assert.Contains("Initial Catalog=clinicDatabase;", settings.clinicDatabaseConnectionString)
        IO.Directory.Delete(userConfig, True)
    End Sub

    ''' <summary>
    ''' Under Mono, My.Settings read the config file beside the entry assembly, which the test host
    ''' does not have. This points them at the program's own config and at a new user config in the
    ''' folder it returns, as in the program's first start.
    ''' </summary>
    Private Function UseProgramConfig(ByVal settings As Configuration.ApplicationSettingsBase) As String
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim provider As Object = settings.Properties("clinicDatabaseConnectionString").Provider
        ' impl and exeMapCurrent are private fields of the settings provider, reached by
        ' reflection. If they are named differently, GetField returns Nothing and this line
        ' throws.
        Dim files As Object = provider.GetType().GetField("impl", flags).GetValue(provider)
        ' CreateExeMap runs first so that exeMapCurrent exists before it is read.
        files.GetType().GetMethod("CreateExeMap", flags).Invoke(files, Nothing)
        Dim map As Configuration.ExeConfigurationFileMap = files.GetType().GetField("exeMapCurrent", flags).GetValue(files)
        ' A new GUID-named folder keeps each run's user config apart, as on a first start.
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        map.ExeConfigFilename = GetType(setting).Assembly.Location & ".config"
        map.RoamingUserConfigFilename = IO.Path.Combine(folder, "roaming.config")
        map.LocalUserConfigFilename = IO.Path.Combine(folder, "user.config")
        Return folder
    End Function

    <Fact>
    Public Sub InactiveAccountIsRefused()
        ' Username 'former' and password 'old' match the row, so the refusal comes from the
        ' account's other values, not its credentials.
        Db.Execute("INSERT INTO CLINIC_STUFF_TABLE VALUES ('51', 'موظف سابق', 'ممرض', 2, 'old', 'former', 0)")
        Using f As login = SignIn("former", "old")
            Assert.Equal("هذا الموظف لم يعد يعمل في العيادة", Ui.Messages.Single())
            ' A refused account must leave appvar.user_table with no rows.
            Assert.Equal(0, appvar.user_table.Rows.Count)
        End Using
    End Sub
End Class
