''' <summary>
''' Records drugs handed out from pharmacy stock to an employee and reports what the employee must
''' pay. The employee is confirmed first by typing the employee number or the health number and
''' pressing Enter. On success the three identity boxes are disabled, and btnout_Click checks that
''' disabled state before issuing. The grid is bound to listTable, which is loaded on Load,
''' refiltered by Button1 and reloaded after each issue. Issuing maps the selected grid row into
''' listTable, then removes or shrinks the matching available-stock record by its serial and inserts
''' an outgoing record.
''' </summary>
Public Class ph_out_em
    ''' <summary>
    ''' The grid's current data source. Selected rows are mapped back into this table, so it must
    ''' always be the table the grid is bound to.
    ''' </summary>
    Dim listTable As DataTable

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        listTable.Rows.Clear()
        listTable.Columns.Clear()
        ' The numbers of the selected unit and item are passed.
        listTable = DataTable4TableAdapter1.GetDataby(If(lstunit.SelectedIndex = -1, 0, lstunit.SelectedItem("UNIT_NO")), If(lstitem.SelectedIndex = -1, 0, lstitem.SelectedItem("ITEM_NO")))
        listgrd.DataSource = listTable
        listgrd.Refresh()
    End Sub

    Private Sub btnout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnout.Click
        Dim itmno As Integer
        Dim price As Double
        Dim deleteN As Integer
        Dim delsn As Double
        Dim unitNo As Integer
        Dim qun As Integer
        Dim expdate As String
        Dim emdata As employee
        Dim rest As Decimal
        Dim sum As Double
        ' A still-enabled employee number box means no employee has been confirmed with Enter yet.
        If TextBox1.Enabled = True Then
            MsgBox("ادخل رقم الموظف")
        ElseIf Val(quntxt.Text) <= 0 Then
            MsgBox("ادخل الكمية التي تريد اتلافها")
            quntxt.Focus()
        ElseIf listgrd.SelectedRows.Count = 0 Or listgrd.SelectedRows.Count > 1 Then
            MsgBox("يجب تحديد سطر واحد")
            listgrd.Focus()
        Else
            ' The selected grid row's own table row gives the listTable index, also when the grid
            ' is sorted by a column.
            deleteN = listTable.Rows.IndexOf(CType(listgrd.SelectedRows(0).DataBoundItem, DataRowView).Row)
            qun = listTable.Rows(deleteN).Item("الكمية")
            price = listTable.Rows(deleteN).Item("السعر")
            delsn = listTable.Rows(deleteN).Item("التسلسلي")

            ' A request above the stored quantity is refused. An equal amount removes the whole
            ' stock record, and a smaller amount splits it.
            If qun < Val(quntxt.Text) Then
                MsgBox("هذه الكمية غير موجوادة")
                quntxt.Focus()
            Else

                ' Unit and item numbers are found from the display names in the row by taking
                ' Rows(0) of each lookup, so a name with no match throws here.
                unitNo = UNIT_TABLETableAdapter.getdatabyname(listTable.Rows(deleteN).Item("الوحدة")).Rows(0).Item("UNIT_NO")
                itmno = ITEM_TABLETableAdapter.GetByName(listTable.Rows(deleteN).Item("المادة")).Rows(0).Item("ITEM_NO")

                If qun = Val(quntxt.Text) Then
                    ' Full issue: the stock record is deleted and the outgoing record carries the
                    ' whole stored quantity.
                    AvailablE_DRUGSTableAdapter1.DeleteQuery(delsn)
                    OutgoinG_EMP_PH_TABLETableAdapter1.Insert(Val(TextBox3.Text), Date.Now.Date, unitNo, itmno, qun, appvar.user_table.Rows(0).Item("EM_NO"), delsn)
                Else
                    ' Partial issue: the record is rewritten, not updated. The expiry date is read
                    ' before the delete, then the same serial, item, unit and price are inserted
                    ' with the remainder. For example, stock 10 minus 3 issued leaves 7.
                    rest = listTable.Rows(deleteN).Item("الكمية") - Val(quntxt.Text)
                    expdate = AvailablE_DRUGSTableAdapter1.getbuSn(delsn).Rows(0).Item("EX_DATE")
                    AvailablE_DRUGSTableAdapter1.DeleteQuery(delsn)
                    AvailablE_DRUGSTableAdapter1.Insert(itmno, unitNo, rest, expdate, listTable.Rows(deleteN).Item("السعر"), delsn)
                    OutgoinG_EMP_PH_TABLETableAdapter1.Insert(Val(TextBox3.Text), Date.Now.Date, unitNo, itmno, Val(quntxt.Text), appvar.user_table.Rows(0).Item("EM_NO"), delsn)
                End If
                emdata = mainfrm.getEmdata(Val(TextBox1.Text))
                ' The charge is quantity times price, reduced by the employee's per fraction. For
                ' example, 3 units at 20 with per 0.25 gives 60 − 15 = 45.
                sum = Val(quntxt.Text) * price - Val(quntxt.Text) * price * emdata.per
                MsgBox(" تمت العملية بنجاح ،يتوجدب على الموظف دفع " + sum.ToString)
                listTable = DataTable4TableAdapter1.GetData
                listgrd.DataSource = listTable
                listgrd.Refresh()
            End If
        End If
    End Sub
    Private Sub ph_out_em_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable4TableAdapter1.Fill(Me.DataSet2.DataTable4)
        Me.UNIT_TABLETableAdapter.Fill(Me.DataSet2.UNIT_TABLE)
        Me.ITEM_TABLETableAdapter.Fill(Me.DataSet2.ITEM_TABLE)
        txtOutdate.Text = Date.Now.Date

        listTable = DataTable4TableAdapter1.GetData
        listgrd.DataSource = listTable
        listgrd.Refresh()

    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        Dim emdata As employee
        ' Digits (48–57) pass, and other characters with code 14 or more are dropped. Control keys
        ' such as Backspace (8) and Enter (13) still go through.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Nothing
        End If
        If Convert.ToInt16(e.KeyChar) <> Keys.Enter Then Exit Sub
        emdata = mainfrm.getEmdata(Val(TextBox1.Text))
        ' Checks run in order: unknown number, then no longer working, then no clinic record. Only
        ' when all pass are the boxes locked and the name and health number filled.
        If emdata.Name = "" Then
            MsgBox("الرقم الذي ادخلته خطأ")
        ElseIf emdata.IsWorking = False Then
            MsgBox("الموظف لم يعد على رأس عمله")

        ElseIf emdata.HealthNo = "" Then
            MsgBox("هذا الموظف ليس له سجل بالعيادة")
        Else
            TextBox3.Enabled = False
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            TextBox2.Text = emdata.Name
            TextBox3.Text = emdata.HealthNo
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        Dim emdata As employee
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Nothing
        End If
        If Convert.ToInt16(e.KeyChar) <> Keys.Enter Then Exit Sub
        ' The lookup is by health number, so a found employee already has a clinic record and only
        ' the working check remains. On success the employee number is filled instead.
        emdata = mainfrm.getEmdataByhealthNo(Val(TextBox3.Text))
        If emdata.Name = "" Then
            MsgBox("هذا الرقم غير موجود بالعيادة")
        Else
            If emdata.IsWorking = False Then
                MsgBox("الموظف لم يعد على رأس عمله")
            Else
                TextBox3.Enabled = False
                TextBox1.Enabled = False
                TextBox2.Enabled = False
                TextBox2.Text = emdata.Name
                TextBox1.Text = emdata.number
            End If
        End If


    End Sub

End Class
