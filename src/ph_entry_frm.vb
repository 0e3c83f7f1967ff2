''' <summary>
''' Records one pharmacy stock entry. The user picks an item with the item dialog, or types its
''' number and presses Enter, then chooses a unit and fills quantity, expiry, price and serial.
''' Button1 writes the entry to both the available-drugs table and the entry table. On load the form
''' proposes the next serial and fills the unit list, and Button2 reloads that list after the unit
''' form closes. Keypress handlers limit typing: digits in number and quantity, digits and a dot in
''' price, nothing in the distributor box.
''' </summary>
Public Class ph_entry_frm

    Private UnitNo As Integer
    Private ItemNo As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks run in order, so an empty field is reported before a missing unit.
        If Not IsFormFilled(Me.Controls) Then
            MsgBox("رجاءً ملأ كافة الحقول")
            Exit Sub
        End If
        If (unitlst.SelectedIndex = -1 Or unitlst.Items.Count = 0) Then
            MsgBox("حدد الوحدة")
            Exit Sub
        End If
        Try
            ' The list holds the units in the order GetData returns them, so the selected position
            ' gives the unit's row.
            UnitNo = UniT_TABLETableAdapter1.GetData().Rows(unitlst.SelectedIndex)("UNIT_NO")
            ' Val reads only leading digits, so "12a" stores 12 and non-numeric text stores 0.
            AvailablE_DRUGSTableAdapter1.Insert(Val(itnum.Text), UnitNo, Val(qunttxt.Text), exdattxt.Text, Val(pricetxt.Text), Val(serailtxt.Text))
            EntrY_PH_TABLETableAdapter1.Insert(UnitNo, Val(qunttxt.Text), exdattxt.Text, Val(itnum.Text), distlst.Text, Val(pricetxt.Text), entdate.Text, Val(serailtxt.Text))
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("تمت الاضافة بنجاح")
        Me.Close()
        Exit Sub


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        itemList.ShowDialog(Me)
        Try
            itnmtxt.Text = itemList.getname
            ItemNo = itemList.getnumber
            itemList.Close()
            ' A zero number means the dialog returned no choice, so the number box stays editable.
            If (ItemNo <> 0) Then
                ' Pads to five digits, so 42 shows as "00042"; disabling the box keeps the number
                ' in step with the displayed name.
                itnum.Text = Format(ItemNo, "00000")
                itnum.Enabled = False
            Else
                Exit Sub
            End If
        Catch
            ' Any failure reading the dialog's results clears the name and the number.
            itnmtxt.Text = Nothing
            ItemNo = Nothing
        End Try
    End Sub

    Private Sub itnum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles itnum.KeyPress
        ' Codes below 14 pass through, including Backspace (8) and Enter (13). Any other non-digit
        ' is replaced by Chr(0), which cancels the key.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        Else
            If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
                Dim item_name_query As DataTable = IteM_TABLETableAdapter1.getbyNumber(Val(itnum.Text))
                ' An unknown number clears the box, so the name field keeps its previous text.
                If item_name_query.Rows.Count = 0 Then
                    MsgBox("لا يوجد في الصيدلية هذه المادة")
                    itnum.Text = ""
                    Exit Sub
                End If
                ItemNo = item_name_query.Rows(0).Item("ITEM_NO")
                ' Writes the number back without padding, so "00042" becomes "42".
                itnum.Text = item_name_query.Rows(0).Item("ITEM_NO").ToString
                itnmtxt.Text = item_name_query.Rows(0).Item("ITEM_NAME")
            Else
                Exit Sub
            End If
        End If
    End Sub
    Private Sub refreshunit()
        ' Only appends rows, so callers clear the list first. Its order must match GetData's
        ' order, because Button1 maps the selected index back to a row.
        Dim unit_data_table As DataTable = UniT_TABLETableAdapter1.GetData()

        For i As Integer = 0 To unit_data_table.Rows.Count - 1

            unitlst.Items.Add(unit_data_table.Rows(i).Item("UNIT_NAME"))
        Next
    End Sub
    Private Sub ph_entry_frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        unitlst.Items.Clear()
        entdate.Text = Date.Now.Date
        distlst.Text = "مؤسسة الواحة"
        Try
            ' If getMax fails, the box keeps its text and the next lines still run.
            serailtxt.Text = EntrY_PH_TABLETableAdapter1.getMax

        Catch ex As Exception

        End Try
        ' Val of empty text is 0, giving serial 1. A maximum of 41 gives "0000000042".
        serailtxt.Text = Val(serailtxt.Text) + 1
        serailtxt.Text = Format(Val(serailtxt.Text), "0000000000")
        refreshunit()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        unitfrm.ShowDialog(Me)
        unitlst.Items.Clear()
        refreshunit()
    End Sub

    Private Sub pricetxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pricetxt.TextChanged

    End Sub

    Private Sub qunttxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qunttxt.KeyPress
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        Else
        End If
    End Sub

    Private Sub pricetxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pricetxt.KeyPress
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then

            ' Code 46 is the dot, the only non-digit kept for prices.
            If Convert.ToInt16(e.KeyChar) = 46 Then
            Else
                e.KeyChar = Chr(0)

            End If
        Else
        End If
    End Sub

    Private Sub distlst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles distlst.KeyPress
        ' Every typed character is discarded, so this text changes only through code or list
        ' selection.
        e.KeyChar = Chr(0)
    End Sub
End Class
