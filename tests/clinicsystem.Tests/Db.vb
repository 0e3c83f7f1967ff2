' Test helper: points the program at the database of the SQL Server stand-in that tests/run.sh
' starts, and puts the rows that a test needs into it.
Imports System.Data.SqlClient

Module Db
    Public Sub Use()
        Global.clinic_system.My.MySettings.Default.clinicDatabaseConnectionString = "Data Source=127.0.0.1," & Environment.GetEnvironmentVariable("CLINIC_TEST_PORT") & ";Initial Catalog=clinicDatabase;User ID=sa;Password=clinic"
    End Sub

    ''' <summary>Runs sql with values as @p0, @p1…</summary>
    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Use()
        Using connection As New SqlConnection(Global.clinic_system.My.MySettings.Default.clinicDatabaseConnectionString),
              command As New SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The highest number in column of table plus one, as the program numbers new rows.</summary>
    Public Function NextNumber(ByVal table As String, ByVal column As String) As Integer
        Use()
        Using connection As New SqlConnection(Global.clinic_system.My.MySettings.Default.clinicDatabaseConnectionString),
              command As New SqlCommand("SELECT MAX(CAST(" & column & " AS int)) FROM " & table, connection)
            connection.Open()
            Dim max As Object = command.ExecuteScalar()
            Return If(IsDBNull(max), 0, CInt(max)) + 1
        End Using
    End Function
End Module
