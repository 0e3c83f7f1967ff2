Public Class unitfrm


    Private Sub unitfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        Dim sometable As DataTable = UniT_TABLETableAdapter1.GetData
        For i As Integer = 0 To sometable.Rows.Count - 1

            ListBox1.Items.Add(sometable.Rows(i)("UNIT_NAME"))
        Next
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Key 13 is Enter. The new number is the highest one plus one, so a highest of 3 gives 4;
        ' on failure the message shows and the form stays open.
        If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            Try
                UniT_TABLETableAdapter1.Insert(UniT_TABLETableAdapter1.GetData.Rows.Cast(Of DataRow).Select(Function(r) Val(r("UNIT_NO"))).DefaultIfEmpty().Max() + 1, TextBox1.Text)
                MsgBox("تم اضافة الوحدة بنجاح")
                Me.Close()
            Catch ex As Exception
                MsgBox("error: " & ex.Message)
            End Try
        End If
    End Sub
End Class
