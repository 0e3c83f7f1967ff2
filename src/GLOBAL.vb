''' <summary>
''' Groups per-person record fields (number, name, health number, phone, allergies, family history,
''' blood type) into two value types; the first adds paid, program, sex and SPEC fields, the second
''' a working flag and a Double.
''' </summary>
Public Structure SudentStuct
    Public number As Double
    Public Name As String
    Public HealthNo As Integer
    Public IsPaid As Boolean
    Public LOACL_PHONE As String
    Public ALLERGIES As String
    Public FAMILY_HISTORY As String
    Public SPEC As String
    Public PROGRAM As String
    Public SEX As String
    Public blood_type As String
End Structure
''' <summary>
''' Unlike the first structure, number and HealthNo are held here as strings.
''' </summary>
Public Structure employee
    Public number As String
    Public Name As String
    Public HealthNo As String
    Public IsWorking As Boolean
    Public Phone As String
    Public ALLERGIES As String
    Public FAMILY_HISTORY As String
    Public blood_type As String
    Public per As Double
End Structure
