Public Class IllList
    ''' <summary>
    ''' Rows here match ListBox1 items by index; getname and getnumber read the selected row that
    ''' way.
    ''' </summary>
    Dim sometable As DataTable
    Private Sub IllList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.IllnesS_TABLETableAdapter.Fill(Me.DataSet1.ILLNESS_TABLE)

        ListBox1.Items.Clear()
        sometable = IllnesS_TABLETableAdapter.GetData
        For i = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(i).Item("ILL_NAME"))
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Comparing with Nothing also matches empty text.
        If TextBox1.Text = Nothing Then MsgBox("لا تسطيع اضافة حقل فارغ") : Exit Sub

        ' The new number is the highest one plus one, e.g. a highest of 5 gives "6"; the Fill below
        ' updates the table.
        IllnesS_TABLETableAdapter.Insert(CStr(DataSet1.ILLNESS_TABLE.Rows.Cast(Of DataRow).Select(Function(r) Val(r("ILL_NO"))).DefaultIfEmpty().Max() + 1), TextBox1.Text)
        Me.IllnesS_TABLETableAdapter.Fill(Me.DataSet1.ILLNESS_TABLE)

        ListBox1.Items.Clear()
        sometable = IllnesS_TABLETableAdapter.GetData
        For i = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(i).Item("ILL_NAME"))
        Next
    End Sub

    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        If ListBox1.Items.Count = 0 Or ListBox1.SelectedIndex = -1 Then
        Else
            ' Ends the dialog without closing it, so the caller can still read the selection. Under
            ' Mono, hiding the dialog left its owner disabled.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
    Function getname() As String
        Return sometable.Rows(ListBox1.SelectedIndex).Item("ILL_NAME").ToString
    End Function
    Function getnumber() As Integer
        Return CInt(sometable.Rows(ListBox1.SelectedIndex).Item("ILL_NO"))
    End Function
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Keeps sometable matching the filtered list.
        sometable = IllnesS_TABLETableAdapter.nameSearch(TextBox1.Text)
        ListBox1.Items.Clear()
        For i = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(i).Item("ILL_NAME"))
        Next
    End Sub
End Class
