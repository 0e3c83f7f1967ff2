Public Class unitfrm


    Private Sub unitfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        Dim sometable As DataTable = UniT_TABLETableAdapter1.GetData
        For i As Integer = 0 To sometable.Rows.Count - 1

            ListBox1.Items.Add(sometable.Rows(i)("UNIT_NAME"))
        Next
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Key 13 is Enter. The new number is the current row count plus one, so 3 units give 4; on
        ' failure the message shows and the form stays open.
        If Convert.ToInt16(e.KeyChar) = 13 Then
            Try
                UniT_TABLETableAdapter1.Insert(UniT_TABLETableAdapter1.GetData.Rows.Count + 1, TextBox1.Text)
                MsgBox("تم اضافة الوحدة بنجاح")
                Me.Close()
            Catch ex As Exception
                MsgBox("error: " & ex.Message)
            End Try
        End If
    End Sub
End Class
