''' <summary>
''' Database connection settings. Saving builds the SqlClient connection string from the fields and
''' keeps it in My.Settings for the next start.
''' </summary>
Public Class setting

    ''' <summary>
    ''' Fills the fields from the stored connection string. A keyword the string lacks comes out as
    ''' empty text; for example, a string with no User ID leaves UserTxt blank.
    ''' </summary>
    Private Sub setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim builder As New Data.SqlClient.SqlConnectionStringBuilder(My.Settings.clinicDatabaseConnectionString)
        ServerTxt.Text = builder.DataSource
        DatabaseTxt.Text = builder.InitialCatalog
        UserTxt.Text = builder.UserID
        PasswordTxt.Text = builder.Password
    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        appvar.gServerName = ServerTxt.Text
        appvar.gInitialCatalog = DatabaseTxt.Text
        appvar.gUserID = UserTxt.Text
        appvar.gPassword = PasswordTxt.Text
        ' A fresh builder keeps only these four keywords, so any other keyword of the stored
        ' string, such as a timeout, is dropped on save.
        Dim builder As New Data.SqlClient.SqlConnectionStringBuilder
        builder.DataSource = appvar.gServerName
        builder.InitialCatalog = appvar.gInitialCatalog
        builder.UserID = appvar.gUserID
        builder.Password = appvar.gPassword
        appvar.gConnectionString = builder.ConnectionString
        My.Settings.clinicDatabaseConnectionString = appvar.gConnectionString
        ' This explicit save is needed because saving settings on exit is turned off.
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
