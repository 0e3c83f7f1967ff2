' Records the destruction of drug stock from a single selected row. On load it fills the lookup
' tables and binds listgrd to listTable. distbtn reduces or removes that row's stock and logs the
' destruction. Button1 filters the list by unit and item. Each handler replaces listTable and
' rebinds the grid, because distbtn finds the selected row's index in listTable.
Imports System.Data.OleDb
Public Class ph_out_dist
    Private Sub ph_out_dist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable4TableAdapter.Fill(Me.DataSet2.DataTable4)
        Me.UNIT_TABLETableAdapter.Fill(Me.DataSet2.UNIT_TABLE)
        Me.ITEM_TABLETableAdapter.Fill(Me.DataSet2.ITEM_TABLE)
        ' Only the date part of the current time is shown.
        distdate.Text = Date.Now.Date
        listTable = DataTable4TableAdapter.GetData()
        listgrd.DataSource = listTable
        listgrd.Refresh()
    End Sub
    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Close()

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
    Dim listTable As DataTable
    Private Sub distbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles distbtn.Click
        Dim itemNo As Integer
        Dim keyNO As Double
        Dim unitNo As Integer
        Dim Qun As Integer
        Dim rowno As Integer

        ' Val gives 0 for text that isn't a number, so such input is rejected like an empty
        ' quantity.
        If Val(quntxt.Text) <= 0 Then
            MsgBox("ادخل الكمية التي تريد اتلافها")
            quntxt.Focus()
            Exit Sub
        ElseIf RESONTXT.Text = Nothing Then
            MsgBox("ادخل سبب الاتلاف")
            RESONTXT.Focus()
            Exit Sub
        End If
        If listgrd.SelectedRows.Count = 0 Or listgrd.SelectedRows.Count > 1 Then
            MsgBox("يجب تحديد سطر واحد")
            listgrd.Focus()
            Exit Sub
        End If
        ' The selected grid row's own table row gives the listTable index, also when the grid is
        ' sorted by a column.
        rowno = listTable.Rows.IndexOf(CType(listgrd.SelectedRows(0).DataBoundItem, DataRowView).Row)
        Qun = listTable.Rows(rowno)("الكمية")
        keyNO = listTable.Rows(rowno)("التسلسلي")
        ' For example, a row holding 10 with 12 requested is refused.
        If Qun < Val(quntxt.Text) Then
            MsgBox("هذه الكمية غير موجوادة")
            quntxt.Focus()
            Exit Sub
        End If
        ' The unit and item numbers are found by the names shown in the row, and the first match
        ' is taken.
        unitNo = UNIT_TABLETableAdapter.getdatabyname(listTable.Rows(rowno)("الوحدة")).Rows(0)("UNIT_NO")
        itemNo = ITEM_TABLETableAdapter.GetByName(listTable.Rows(rowno)("المادة")).Rows(0)("ITEM_NO")
        ' When the whole quantity is destroyed, the stock row is deleted and its full quantity is
        ' logged.
        If Qun = Val(quntxt.Text) Then
            Me.AvailablE_DRUGSTableAdapter1.DeleteQuery(keyNO)
            Me.DistrucT_PH_TABLETableAdapter1.Insert(unitNo, listTable.Rows(rowno)("الكمية"), RESONTXT.Text, appvar.user_table.Rows(0)("EM_NO"), CStr(itemNo), keyNO, Date.Now.Date)
        Else
            ' For a partial destruction, 10 in stock with 4 destroyed gives res = 6. The row is
            ' reinserted with res under the same key, expiry date and price, and 4 is logged.
            Dim res As Decimal
            Dim ex_date As String
            res = listTable.Rows(rowno)("الكمية") - Val(quntxt.Text)
            ' The expiry date is read before the delete, while the row still exists.
            ex_date = AvailablE_DRUGSTableAdapter1.getbuSn(keyNO).Rows(0)("EX_DATE")
            AvailablE_DRUGSTableAdapter1.DeleteQuery(keyNO)
            AvailablE_DRUGSTableAdapter1.Insert(CStr(itemNo), CStr(unitNo), res, ex_date, listTable.Rows(rowno)("السعر"), CStr(keyNO))
            Me.DistrucT_PH_TABLETableAdapter1.Insert(unitNo, Val(quntxt.Text), RESONTXT.Text, appvar.user_table.Rows(0)("EM_NO"), CStr(itemNo), keyNO, Date.Now.Date)

        End If
        MsgBox("تم الاتلاف بنجاح")
        ' The list is reloaded so the grid shows the new quantities.
        listTable = DataTable4TableAdapter.GetData()
        listgrd.DataSource = listTable
        listgrd.Refresh()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        listTable.Rows.Clear()
        listTable.Columns.Clear()
        ' Sends the numbers of the selected unit and item; with nothing selected, 0 is sent.
        listTable = DataTable4TableAdapter.GetDataby(If(lstunit.SelectedIndex = -1, 0, lstunit.SelectedItem("UNIT_NO")), If(lstitem.SelectedIndex = -1, 0, lstitem.SelectedItem("ITEM_NO")))
        listgrd.DataSource = listTable
        listgrd.Refresh()

    End Sub
End Class
