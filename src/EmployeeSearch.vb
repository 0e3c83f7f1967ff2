Public Class EmployeeSearch
    ''' <summary>
    ''' Rows here match ListBox1 items by index; the getters read the row at SelectedIndex, so they
    ''' need a selection.
    ''' </summary>
    Dim sometable As DataTable
    'public getters 
    Function getEmployeenumber() As Double
        Return Convert.ToDouble(sometable.Rows(ListBox1.SelectedIndex).Item("EM_NO"))
    End Function
    Private Sub ListBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        If ListBox1.Items.Count = 0 Or ListBox1.SelectedIndex = -1 Then Exit Sub
        ' Ends the dialog without closing the form, so the caller can still read the selection
        ' through the getters.
        Me.DialogResult = DialogResult.OK
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ListBox1.Items.Clear()
        ' The appended % makes a starts-with match; empty text lists everyone, as on load.
        sometable = CollegE_EMP_TABLETableAdapter.NameSearch(TextBox1.Text & "%")
        For x As Double = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(x).Item("EM_NAME"))
        Next
    End Sub
    Function getnumber() As Integer
        Return sometable.Rows(ListBox1.SelectedIndex).Item("EM_NO")
    End Function
    Function getname() As String
        Return sometable.Rows(ListBox1.SelectedIndex).Item("EM_NAME").ToString
    End Function
    Private Sub EmployeeSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        sometable = CollegE_EMP_TABLETableAdapter.NameSearch("%")
        For x As Double = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(x).Item("EM_NAME"))
        Next
    End Sub

End Class
