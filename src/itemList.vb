''' <summary>
''' Lets the user pick or add an item of ITEM_TABLE in a dialog. Each list fill copies ITEM_NAME
''' from sometable row by row, typing filters through NameSearch, and a double-click with a
''' selection ends the dialog with OK. The caller then reads getname and getnumber, which index
''' sometable by the list's selection, so the list and sometable must be refilled together.
''' </summary>
Public Class itemList
    Dim sometable As DataTable
    Private Sub itemList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.IteM_TABLETableAdapter.Fill(Me.DataSet1.ITEM_TABLE)

        ListBox1.Items.Clear()
        sometable = IteM_TABLETableAdapter.GetData
        For i = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(i).Item("ITEM_NAME"))
        Next

    End Sub

    ''' <summary>
    ''' Next number example: ITEM_NO values 3 and 7 give 8, and an empty table gives 0 through
    ''' DefaultIfEmpty, so the first item gets 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = Nothing Then MsgBox("لا تسطيع اضافة حقل فارغ") : Exit Sub

        ' The new number is the highest one plus one.
        IteM_TABLETableAdapter.Insert(CStr(DataSet1.ITEM_TABLE.Rows.Cast(Of DataRow).Select(Function(r) Val(r("ITEM_NO"))).DefaultIfEmpty().Max() + 1), TextBox1.Text)
        ' Refilling DataSet1 lets the next insert's maximum count the row just added.
        Me.IteM_TABLETableAdapter.Fill(Me.DataSet1.ITEM_TABLE)

        ListBox1.Items.Clear()
        sometable = IteM_TABLETableAdapter.GetData
        For i = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(i).Item("ITEM_NAME"))
        Next
    End Sub

    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        If ListBox1.Items.Count = 0 Or ListBox1.SelectedIndex = -1 Then
        Else
            ' Ending the dialog hides it, not closes it, so the caller can still read the selection;
            ' under Mono only this, not Hide, enables the forms that the dialog disabled again.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
    ''' <summary>
    ''' Needs a selected entry, since SelectedIndex -1 matches no row.
    ''' </summary>
    Function getname() As String
        Return sometable.Rows(ListBox1.SelectedIndex).Item("ITEM_NAME").ToString.Trim
    End Function
    Function getnumber() As Integer
        Return CInt(sometable.Rows(ListBox1.SelectedIndex).Item("ITEM_NO"))
    End Function
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Replacing sometable keeps row i matching list entry i.
        sometable = IteM_TABLETableAdapter.NameSearch(TextBox1.Text & "%")
        ListBox1.Items.Clear()
        For i = 0 To sometable.Rows.Count - 1
            ListBox1.Items.Add(sometable.Rows(i).Item("ITEM_NAME"))
        Next
    End Sub
End Class
