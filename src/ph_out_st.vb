''' <summary>
''' Issues pharmacy stock to a student. On load it fills the unit, item and stock tables and shows
''' the available stock in listgrd through listTable. The operator first identifies the student by
''' student number (TextBox1) or health number (TextBox3). A successful lookup locks all three
''' student boxes, and btnout requires that locked state before anything else. btnout then takes a
''' quantity from the single selected stock row, shrinks or removes that row, records the issue, and
''' reloads listTable; Button1 reloads it filtered by the chosen unit and item.
''' </summary>
Public Class ph_out_st
    Dim listTable As DataTable
    Private Sub ph_out_st_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable4TableAdapter1.Fill(Me.DataSet2.DataTable4)
        Me.UNIT_TABLETableAdapter.Fill(Me.DataSet2.UNIT_TABLE)
        Me.ITEM_TABLETableAdapter.Fill(Me.DataSet2.ITEM_TABLE)
        txtOutdate.Text = Date.Now.Date
        ' listTable is the table btnout reads stock values from, so it must stay the grid's data
        ' source.
        listTable = DataTable4TableAdapter1.GetData
        listgrd.DataSource = listTable
        listgrd.Refresh()
    End Sub


    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click

        Me.Close()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Characters outside '0'–'9' with a code of 14 or more are turned into Chr(0) and so
        ' dropped. Lower control codes such as backspace (8) and Enter (13) still pass: typing 'a'
        ' (97) is suppressed, backspace is kept.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        End If
        ' Only Enter, whose code 13 equals Keys.Enter, runs the lookup; every other key falls into
        ' the empty branch.
        If Convert.ToInt16(e.KeyChar) <> Keys.Enter Then
        Else
            If mainfrm.isStudent(TextBox1.Text) = False Then
                MsgBox("الرقم الذي ادخلته غير صحيح")
            Else

                Dim st As SudentStuct = mainfrm.getStdata(Val(TextBox1.Text))
                ' A HealthNo of 0 is treated as the student having no clinic file.
                If st.HealthNo = 0 Then
                    MsgBox("لا يوجد لهذا الطالب ملف بالعيادة")
                Else
                    If st.IsPaid = False Then
                        MsgBox("الطالب لم يدفع لهذا الفصل")
                    Else
                        ' Locking the boxes marks the student as chosen; btnout checks
                        ' TextBox1.Enabled for this.
                        TextBox3.Enabled = False
                        TextBox1.Enabled = False
                        TextBox2.Enabled = False
                        TextBox3.Text = st.HealthNo.ToString
                        TextBox2.Text = st.Name

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        End If
        If Convert.ToInt16(e.KeyChar) <> Keys.Enter Then
        Else
            ' Same flow as the student-number lookup, but it searches by health number and fills
            ' in the student number.
            If mainfrm.IsStInClinicByhealth(TextBox3.Text) = False Then
                MsgBox("لا يوجد لهذا الطالب ملف بالعيادة")
            Else
                Dim st As SudentStuct = mainfrm.getStdataBYHealth(Val(TextBox3.Text))
                If st.IsPaid = False Then
                    MsgBox("الطالب لم يدفع لهذا الفصل")
                Else
                    TextBox3.Enabled = False
                    TextBox1.Enabled = False
                    TextBox2.Enabled = False

                    TextBox1.Text = st.number
                    TextBox2.Text = st.Name

                End If
            End If
        End If
    End Sub

    Private Sub quntxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles quntxt.KeyPress
        ' Only digits get through, so a quantity can hold no sign or decimal point.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        End If
    End Sub


    Private Sub btnout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnout.Click
        ' An enabled TextBox1 means no student lookup has succeeded yet.
        If TextBox1.Enabled = True Then
            MsgBox("ادخل رقم الطالب")
            Exit Sub
        End If
        If Val(quntxt.Text) <= 0 Then
            MsgBox("ادخل الكمية التي تريد اتلافها")
            quntxt.Focus()
            Exit Sub
        End If
        ' Exactly one row must be selected, because the issue is taken from a single stock row.
        If listgrd.SelectedRows.Count = 0 Or listgrd.SelectedRows.Count > 1 Then
            MsgBox("يجب تحديد سطر واحد")
            listgrd.Focus()
            Exit Sub
        End If
        ' Stock is read from the selected grid row's own row in listTable, also when the grid is
        ' sorted by a column.
        Dim tot_index As Integer = listTable.Rows.IndexOf(CType(listgrd.SelectedRows.Item(0).DataBoundItem, DataRowView).Row)
        Dim tot_qun As Integer = listTable.Rows.Item(tot_index).Item("الكمية")
        Dim sr As Double = listTable.Rows.Item(tot_index).Item("التسلسلي")
        ' Example: a row holding 5 rejects a request for 6 but accepts 5.
        If tot_qun < Val(quntxt.Text) Then
            MsgBox("هذه الكمية غير موجوادة")
            quntxt.Focus()
            Exit Sub
        End If

        ' The unit and item numbers are found by the names shown in the row, and the first match
        ' is used.
        Dim unit_no As Integer = UNIT_TABLETableAdapter.getdatabyname(listTable.Rows(tot_index).Item("الوحدة")).Rows(0).Item("UNIT_NO")

        Dim itemNo As Integer = ITEM_TABLETableAdapter.GetByName(listTable.Rows(tot_index).Item("المادة")).Rows(0).Item("ITEM_NO")

        ' Issuing the whole quantity removes the stock row entirely.
        If tot_qun = Val(quntxt.Text) Then
            AvailablE_DRUGSTableAdapter1.DeleteQuery(sr)
            OutgoinG_ST_PH_TABLETableAdapter1.Insert(Date.Now.Date, unit_no, tot_qun, Val(TextBox3.Text), appvar.user_table.Rows.Item(0).Item("EM_NO"), itemNo, sr)
        Else
            ' Example: stock 10, issue 3, so the row is rewritten with 7 under the same serial.
            Dim rest As Decimal = listTable.Rows.Item(tot_index).Item("الكمية") - Val(quntxt.Text)

            ' The expiry date is read before the delete so it can be carried into the reinserted
            ' row.
            Dim ex_date As String = AvailablE_DRUGSTableAdapter1.getbuSn(sr).Rows(0).Item("EX_DATE")
            AvailablE_DRUGSTableAdapter1.DeleteQuery(sr)
            AvailablE_DRUGSTableAdapter1.Insert(itemNo, unit_no, rest, ex_date, listTable.Rows.Item(tot_index).Item("السعر"), sr)

            OutgoinG_ST_PH_TABLETableAdapter1.Insert(Date.Now.Date, unit_no, Val(quntxt.Text), TextBox3.Text, appvar.user_table.Rows.Item(0).Item("EM_NO"), itemNo, sr)
        End If

        MsgBox("تم العملية بنجاح")
        ' Reloading keeps listTable in step with the stock just changed, ready for the next issue.
        listTable = DataTable4TableAdapter1.GetData
        listgrd.DataSource = listTable
        listgrd.Refresh()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        listTable.Rows.Clear()
        listTable.Columns.Clear()
        ' An empty list selection passes 0 for that filter.
        listTable = DataTable4TableAdapter1.GetDataby(If(lstunit.SelectedIndex = -1, 0, lstunit.SelectedItem("UNIT_NO")), If(lstitem.SelectedIndex = -1, 0, lstitem.SelectedItem("ITEM_NO")))
        listgrd.DataSource = listTable
        listgrd.Refresh()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
