Public Class treat_list
    Dim sometable As DataTable
    Private Sub treat_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TreatmenT_TABLETableAdapter.Fill(Me.DataSet1.TREATMENT_TABLE)
        Me.TreatmenT_TABLETableAdapter.Fill(Me.DataSet1.TREATMENT_TABLE)
        ListBox1.Items.Clear()
        sometable = TreatmenT_TABLETableAdapter.GetData

        For i As Integer = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(i)("T_NAME"))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = vbNullString Then
            MsgBox("لا تسطيع اضافة حقل فارغ")
        Else
            ' The new T_NO is the highest one in DataSet1 plus one, so a highest of 5 gives 6; the
            ' Fill below refreshes the table for the next add.
            TreatmenT_TABLETableAdapter.Insert(DataSet1.TREATMENT_TABLE.Rows.Cast(Of DataRow).Select(Function(r) Val(r("T_NO"))).DefaultIfEmpty().Max() + 1, TextBox1.Text)
            Me.TreatmenT_TABLETableAdapter.Fill(Me.DataSet1.TREATMENT_TABLE)
            ListBox1.Items.Clear()
            sometable = TreatmenT_TABLETableAdapter.GetData

            For i As Integer = 0 To sometable.Rows.Count - 1
                ListBox1.Items.Add(sometable.Rows(i)("T_NAME"))
            Next

        End If
    End Sub

    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        If ListBox1.Items.Count = 0 Or ListBox1.SelectedIndex = -1 Then

        Else

            ' Ending the dialog keeps the selection and sometable alive so the caller can still read
            ' getname and getnumber. Under Mono, hiding the dialog left its owner disabled.
            Me.DialogResult = DialogResult.OK

        End If
    End Sub
    ''' <summary>
    ''' Both readers index sometable by the current selection, so they throw if nothing is selected.
    ''' </summary>
    Function getname() As String
        Return sometable.Rows(ListBox1.SelectedIndex)("T_NAME").ToString()
    End Function

    Function getnumber() As Integer
        Return sometable.Rows(ListBox1.SelectedIndex)("T_NO")
    End Function

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        sometable = TreatmenT_TABLETableAdapter.NameSearch(TextBox1.Text & "%")
        ListBox1.Items.Clear()
        For i As Integer = 0 To sometable.Rows.Count - 1

            ListBox1.Items.Add(sometable.Rows(i)("T_NAME"))

        Next

    End Sub
End Class
