' Holds module-wide shared values: the student and employee numbers, a user table, and the
' connection and catalog settings.
Imports System.Data.SqlClient
Module appvar
    Public student_number, emp_num As Double

    Public user_table As New DataTable

    Public gCurrentDataModel, gCurrentDatabaseType, gConnectionString, gInitialCatalog As String
    Public gProviderString, gServerName As String
    Public gUserID, gPassword As String
    Public gCurrentTables() As String
    Public gCurrentViews() As String

End Module
