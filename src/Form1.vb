''' <summary>
''' On load, fills DataSet2's COLLEGE_ST_TABLE through its table adapter.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.COLLEGE_ST_TABLETableAdapter.Fill(Me.DataSet2.COLLEGE_ST_TABLE)
    End Sub

End Class
