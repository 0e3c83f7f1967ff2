''' <summary>
''' Lists student names, narrows them to those matching the typed text, and on a double-click stores
''' the chosen student's ST_NO in appvar.student_number and closes. Both the load and the typing
''' handlers rebuild sometable and the list together, so each list index points at the same row of
''' sometable.
''' </summary>
Public Class st_search
    Dim sometable As DataTable
    Private Sub st_search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        sometable = CollegE_ST_TABLETableAdapter1.GetData
        For i As Double = 0 To sometable.Rows.Count - 1

            ListBox1.Items.Add(sometable.Rows(i)("ST_NAME"))
        Next

    End Sub

    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        ' A double-click with no selected name does nothing.
        If ListBox1.Items.Count = 0 Or ListBox1.SelectedIndex = -1 Then

        Else

            appvar.student_number = Convert.ToDouble(sometable.Rows(ListBox1.SelectedIndex)("ST_NO"))

            Me.Close()

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        ListBox1.Items.Clear()
        sometable = Me.CollegE_ST_TABLETableAdapter1.NameSearch(TextBox1.Text & "%")
        For i As Double = 0 To sometable.Rows.Count - 1

            ListBox1.Items.Add(sometable.Rows(i)("ST_NAME"))
        Next

    End Sub
End Class
