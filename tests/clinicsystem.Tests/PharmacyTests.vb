' The pharmacy store: stock entry, units, the item picker, dispensing to students and employees,
' and write-offs, through the program's own forms.
Imports System.Data.SqlClient
Imports clinic_system.DataSet2TableAdapters

Public Class PharmacyTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on the test database with
    ''' appvar.user_table holding the admin sign-in row; the outgoing rows checked later carry EM_NO
    ''' '1'.
    ''' </summary>
    Public Sub New()
        Db.Use()
        appvar.user_table = New CLINIC_STUFF_TABLETableAdapter().GetLogin("admin", "admin")
    End Sub

    Private Function Read(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        Using adapter As New SqlDataAdapter(sql, Global.clinic_system.My.MySettings.Default.clinicDatabaseConnectionString)
            For i As Integer = 0 To values.Length - 1
                adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>Adds an item and a unit named name, numbered as the program numbers them, and a
    ''' stock row of them; returns the row's serial.</summary>
    Private Function Stock(ByVal name As String, ByVal quantity As Integer, ByVal price As Double) As String
        ' Item and unit numbers are each taken from their own table's maximum, so the two rows
        ' share the name but not necessarily the number.
        Dim item As Integer = Db.NextNumber("ITEM_TABLE", "ITEM_NO")
        Dim unit As Integer = Db.NextNumber("UNIT_TABLE", "UNIT_NO")
        Db.Execute("INSERT INTO ITEM_TABLE VALUES (@p0, @p1)", item.ToString, name)
        Db.Execute("INSERT INTO UNIT_TABLE VALUES (@p0, @p1)", unit.ToString, name)
        ' The serial is 9000 plus the item number; for example, item 42 gives "9042". It is unique
        ' as long as item numbers are unique.
        Db.Execute("INSERT INTO AVAILABLE_DRUGS VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", item.ToString, unit.ToString, quantity, New Date(2027, 6, 30), price, (9000 + item).ToString)
        Return (9000 + item).ToString
    End Function

    ''' <summary>Selects the grid row of serial, with the grid sorted so that it no longer stands
    ''' at its table row's place.</summary>
    Private Sub Pick(ByVal grid As DataGridView, ByVal serial As String)
        grid.Sort(grid.Columns("التسلسلي"), ComponentModel.ListSortDirection.Descending)
        grid.ClearSelection()
        ' Single throws unless exactly one row carries the serial, so a missing or duplicated
        ' stock row fails the test here, not later.
        grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells("التسلسلي").Value.ToString.Trim = serial).Selected = True
    End Sub

    ''' <summary>
    ''' Returns the table, not a number, so callers can tell a removed row (no rows) from a reduced
    ''' one.
    ''' </summary>
    Private Function Quantity(ByVal serial As String) As DataTable
        Return Read("SELECT QUANTITY FROM AVAILABLE_DRUGS WHERE ENTRY_SN = @p0", serial)
    End Function

    ''' <summary>Fills f for item and the unit named unit.</summary>
    Private Sub Fill(ByVal f As ph_entry_frm, ByVal item As Integer, ByVal unit As String)
        f.itnum.Text = item.ToString
        ' Enter in the item number box makes the screen look up the item, which fills its name and
        ' unit list. The unit can only be chosen after that, and by name, because its list
        ' position depends on which units exist.
        Ui.Press(f.itnum, ControlChars.Cr)
        ' FindIndex gives -1 when no unit matches, and setting SelectedIndex to -1 leaves no unit
        ' selected.
        f.unitlst.SelectedIndex = f.unitlst.Items.Cast(Of String)().ToList().FindIndex(Function(n) n.Trim = unit)
        f.qunttxt.Text = "12"
        f.pricetxt.Text = "3.5"
        f.exdattxt.Value = New Date(2027, 5, 1)
    End Sub

    <Fact>
    Public Sub EnterStockByItemNumber()
        Dim item As Integer = Db.NextNumber("ITEM_TABLE", "ITEM_NO")
        ' A unit number left unused below it, as after a deleted unit.
        Dim unit As Integer = Db.NextNumber("UNIT_TABLE", "UNIT_NO") + 1
        Db.Execute("INSERT INTO ITEM_TABLE VALUES (@p0, 'قطن طبي')", item.ToString)
        Db.Execute("INSERT INTO UNIT_TABLE VALUES (@p0, 'لفة')", unit.ToString)
        ' This is the serial the screen is expected to offer, one past getMax. Val turns an empty
        ' or non-numeric maximum into 0; a maximum of "17" gives 18.
        Dim serial As Integer = Val(New ENTRY_PH_TABLETableAdapter().getMax()) + 1
        ' A save that the database refuses is not reported as done, and the screen stays open.
        Using f As New ph_entry_frm
            Ui.Run(Sub()
                       f.Show()
                       Fill(f, item, "لفة")
                       ' Port 1 with a one-second timeout makes the save fail quickly. Db.Use on
                       ' the following line restores the working connection before the lambda
                       ' returns.
                       Global.clinic_system.My.MySettings.Default.clinicDatabaseConnectionString = "Data Source=127.0.0.1,1;Initial Catalog=clinicDatabase;User ID=sa;Password=clinic;Connect Timeout=1"
                       f.Button1.PerformClick()
                       Db.Use()
                   End Sub)
            Assert.DoesNotContain("تمت الاضافة بنجاح", Ui.Messages)
            Assert.True(f.Visible)
        End Using
        Using f As New ph_entry_frm
            Ui.Run(Sub()
                       f.Show()
                       Fill(f, item, "لفة")
                       Assert.Equal("قطن طبي", f.itnmtxt.Text)
                       Assert.Equal(serial, Val(f.serailtxt.Text))
                       f.Button1.PerformClick()
                   End Sub)
        End Using
        Assert.Equal({"تمت الاضافة بنجاح"}, Ui.Messages)
        Dim stock As DataRow = Read("SELECT * FROM AVAILABLE_DRUGS WHERE ENTRY_SN = @p0", serial.ToString).Rows(0)
        ' The unit was created one above the next free number. Saving a list position, or a
        ' position plus one, in place of the unit's own number would therefore fail this
        ' comparison.
        Assert.Equal({item.ToString, unit.ToString, "12", "3.5", "2027-05-01"}, {stock("ITEM_NO").ToString.Trim, stock("UNIT_NO").ToString.Trim, stock("QUANTITY").ToString, stock("PRICE").ToString, CDate(stock("EX_DATE")).ToString("yyyy-MM-dd")})
        Dim entry As DataRow = Read("SELECT * FROM ENTRY_PH_TABLE WHERE MY_SN = @p0", serial.ToString).Rows(0)
        ' The entry row repeats the item, unit and quantity. ENTRY_DIR holds text the test never
        ' types, so it is the value the screen supplies itself.
        Assert.Equal({item.ToString, unit.ToString, "12", "مؤسسة الواحة"}, {entry("ITEM_NO").ToString.Trim, entry("UNIT_NO").ToString.Trim, entry("QUANTITY").ToString, entry("ENTRY_DIR").ToString})
    End Sub

    <Fact>
    Public Sub AddUnit()
        ' A unit number left unused below the highest, as after a deleted unit.
        Db.Execute("INSERT INTO UNIT_TABLE VALUES (@p0, 'كيس')", (Db.NextNumber("UNIT_TABLE", "UNIT_NO") + 1).ToString)
        ' This is read after the gap row, so it is the number the new unit must get. With units up
        ' to 5, the gap row takes 7, 6 stays unused, and the new unit must be 8.
        Dim unit As Integer = Db.NextNumber("UNIT_TABLE", "UNIT_NO")
        Using f As New ph_entry_frm
            Ui.Answer(Of unitfrm)(Sub(u)
                                      u.TextBox1.Text = "علبة"
                                      ' BeginInvoke queues the Enter press and the close to run on
                                      ' the unit form's message loop after this handler returns.
                                      u.BeginInvoke(Sub()
                                                        Ui.Press(u.TextBox1, ControlChars.Cr)
                                                        ' A unit screen left open is closed, so that the test fails and does not hang.
                                                        If u.Visible Then u.Close()
                                                    End Sub)
                                  End Sub)
            Ui.Run(Sub()
                       f.Show()
                       f.Button2.PerformClick()
                   End Sub)
            Assert.Equal({"تم اضافة الوحدة بنجاح"}, Ui.Messages)
            Assert.True(f.Enabled)
            ' The new unit is expected as the last list entry, so the entry screen must reload its
            ' unit list after the unit screen saves.
            Assert.Equal("علبة", f.unitlst.Items(f.unitlst.Items.Count - 1).ToString.Trim)
        End Using
        Assert.Equal("علبة", Read("SELECT UNIT_NAME FROM UNIT_TABLE WHERE UNIT_NO = @p0", unit.ToString).Rows(0)(0).ToString.Trim)
    End Sub

    <Fact>
    Public Sub AddAndPickItem()
        ' An item number left unused below the highest, as after a deleted item.
        Db.Execute("INSERT INTO ITEM_TABLE VALUES (@p0, 'مرطب')", (Db.NextNumber("ITEM_TABLE", "ITEM_NO") + 1).ToString)
        ' The same gap arrangement as for units: the picked item must keep its own number, one
        ' past the gap row.
        Dim item As Integer = Db.NextNumber("ITEM_TABLE", "ITEM_NO")
        Dim listed As New List(Of String)
        Using f As New ph_entry_frm
            Ui.Answer(Of itemList)(Sub(l)
                                       l.TextBox1.Text = "شراب السعال"
                                       l.Button1.PerformClick()
                                       ' The text is shortened without pressing search again. The
                                       ' list read next must still hold only the searched name.
                                       l.TextBox1.Text = "شراب"
                                       listed.AddRange(l.ListBox1.Items.Cast(Of String)().Select(Function(n) n.Trim))
                                       l.ListBox1.SelectedIndex = listed.IndexOf("شراب السعال")
                                       Ui.DoubleClick(l.ListBox1)
                                       ' A picker left open is closed, so that the test fails and does not hang.
                                       If l.Visible Then l.Close()
                                   End Sub)
            Ui.Run(Sub()
                       f.Show()
                       f.Button3.PerformClick()
                   End Sub)
            Assert.Equal({"شراب السعال"}, listed)
            ' Format pads the item number to five digits; 42 becomes "00042".
            Assert.Equal({"شراب السعال", Format(item, "00000")}, {f.itnmtxt.Text, f.itnum.Text})
            Assert.True(f.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ItemNumberNotInStoreIsRefused()
        Using f As New ph_entry_frm
            Ui.Run(Sub()
                       f.Show()
                       f.itnum.Text = "8888"
                       Ui.Press(f.itnum, ControlChars.Cr)
                   End Sub)
            Assert.Equal({"لا يوجد في الصيدلية هذه المادة"}, Ui.Messages)
            ' A refused number must also clear the box.
            Assert.Equal("", f.itnum.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DispenseToStudentPartThenWholeRow()
        Db.Execute("INSERT INTO COLLEGE_ST_TABLE (ST_NO, ST_NAME, ISPAID) VALUES ('6601', 'طالب الصيدلية', 1)")
        Db.Execute("INSERT INTO CLINIC_STUDENT_TABLE (ST_NO, HEALTH_NO, BLOOD_GROUP) VALUES ('6601', '6602', 'A+')")
        ' A second stock row is added first so that the grid has more than one row and Pick's
        ' reordering takes effect.
        Stock("ضماد", 10, 1)
        Dim serial As String = Stock("مرهم", 10, 2.5)
        Using f As New ph_out_st
            Ui.Run(Sub()
                       f.Show()
                       f.TextBox1.Text = "6601"
                       Ui.Press(f.TextBox1, ControlChars.Cr)
                       Pick(f.listgrd, serial)
                       ' Zero is refused with the enter-quantity message. Then 4 taken from 10
                       ' must leave 6.
                       f.quntxt.Text = "0"
                       f.btnout.PerformClick()
                       f.quntxt.Text = "4"
                       f.btnout.PerformClick()
                   End Sub)
            ' The shown health number comes from the clinic file (6602), not from the college
            ' number typed (6601).
            Assert.Equal("6602", f.TextBox3.Text)
            Assert.Equal({"ادخل الكمية التي تريد اتلافها", "تم العملية بنجاح"}, Ui.Messages)
            Assert.Equal(6, Quantity(serial).Rows(0)(0))
            Ui.Run(Sub()
                       ' The row is picked again because the grid may have been reloaded.
                       ' Dispensing the remaining 6 must delete the stock row, not leave it at
                       ' quantity 0.
                       Pick(f.listgrd, serial)
                       f.quntxt.Text = "6"
                       f.btnout.PerformClick()
                   End Sub)
            Assert.Equal(0, Quantity(serial).Rows.Count)
        End Using
        Dim given = Read("SELECT QUANTITY FROM OUTGOING_ST_PH_TABLE WHERE HEALTH_NO = '6602' AND EBTRY_SN = @p0 AND EM_NO = '1'", serial).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0)))
        ' Each dispense writes its own outgoing row. The quantities are sorted because row order
        ' is not guaranteed.
        Assert.Equal({4, 6}, given.OrderBy(Function(q) q))
    End Sub

    <Fact>
    Public Sub StudentWithoutFileOrUnpaidIsRefused()
        Db.Execute("INSERT INTO COLLEGE_ST_TABLE (ST_NO, ST_NAME, ISPAID) VALUES ('6611', 'طالب بلا ملف', 1)")
        Db.Execute("INSERT INTO COLLEGE_ST_TABLE (ST_NO, ST_NAME, ISPAID) VALUES ('6612', 'طالب لم يدفع', 0)")
        Db.Execute("INSERT INTO CLINIC_STUDENT_TABLE (ST_NO, HEALTH_NO, BLOOD_GROUP) VALUES ('6612', '6613', 'O+')")
        Dim serial As String = Stock("كبسولات", 5, 2)
        Using f As New ph_out_st
            Ui.Run(Sub()
                       f.Show()
                       ' 6611 has a college record but no clinic file, and 6612 has a file but
                       ' ISPAID 0; both are refused, in that order. With no student accepted,
                       ' pressing dispense asks for a number, and the stock keeps its 5.
                       For Each number As String In {"6611", "6612"}
                           f.TextBox1.Text = number
                           Ui.Press(f.TextBox1, ControlChars.Cr)
                       Next
                       Pick(f.listgrd, serial)
                       f.quntxt.Text = "5"
                       f.btnout.PerformClick()
                   End Sub)
            Assert.Equal({"لا يوجد لهذا الطالب ملف بالعيادة", "الطالب لم يدفع لهذا الفصل", "ادخل رقم الطالب"}, Ui.Messages)
            Assert.True(f.TextBox1.Enabled)
        End Using
        Assert.Equal(5, Quantity(serial).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DispenseToEmployeeShowsShare()
        Db.Execute("INSERT INTO COLLEGE_EMP_TABLE VALUES ('6621', 'موظف الصيدلية', 1)")
        Db.Execute("INSERT INTO COLLEGE_EMP_TABLE VALUES ('6623', 'موظف بلا ملف', 1)")
        Db.Execute("INSERT INTO CLINIC_EMP_TABLE (EM_NO, HEALTH_NO, BLOOD_GROUB, PERCENTAGE) VALUES ('6621', '6622', 'B+', 0.25)")
        Stock("حقنة", 5, 1)
        Dim serial As String = Stock("اقراص", 5, 8)
        Using f As New ph_out_em
            Ui.Run(Sub()
                       f.Show()
                       ' 6623 has no clinic record and is refused. 6621 is then accepted with
                       ' PERCENTAGE 0.25.
                       For Each number As String In {"6623", "6621"}
                           f.TextBox1.Text = number
                           Ui.Press(f.TextBox1, ControlChars.Cr)
                       Next
                       Pick(f.listgrd, serial)
                       ' A negative quantity is refused in the same way as zero.
                       f.quntxt.Text = "-3"
                       f.btnout.PerformClick()
                       f.quntxt.Text = "3"
                       f.btnout.PerformClick()
                   End Sub)
        End Using
        ' The 18 equals 3 units at price 8, which is 24, less the 0.25 share: 24 × 0.75 = 18.
        Assert.Equal({"هذا الموظف ليس له سجل بالعيادة", "ادخل الكمية التي تريد اتلافها", " تمت العملية بنجاح ،يتوجدب على الموظف دفع 18"}, Ui.Messages)
        ' 5 less 3 leaves 2, so a partial dispense updates the stock row rather than deleting it.
        Assert.Equal(2, Quantity(serial).Rows(0)(0))
        Assert.Equal(3, Read("SELECT QUANTITY FROM OUTGOING_EMP_PH_TABLE WHERE HEALTH_NO = '6622' AND ENTRY_SN = @p0", serial).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub WriteOffMoreThanStockIsRefused()
        Stock("شاش", 5, 1)
        Dim serial As String = Stock("محلول", 5, 4)
        Using f As New ph_out_dist
            Ui.Run(Sub()
                       f.Show()
                       Pick(f.listgrd, serial)
                       f.RESONTXT.Text = "انتهت صلاحيته"
                       ' -2 is refused, 6 is more than the 5 in stock and is refused, and 5 writes
                       ' off the whole row. That row is then deleted and logged with its reason.
                       f.quntxt.Text = "-2"
                       f.distbtn.PerformClick()
                       f.quntxt.Text = "6"
                       f.distbtn.PerformClick()
                       f.quntxt.Text = "5"
                       f.distbtn.PerformClick()
                   End Sub)
        End Using
        Assert.Equal({"ادخل الكمية التي تريد اتلافها", "هذه الكمية غير موجوادة", "تم الاتلاف بنجاح"}, Ui.Messages)
        Assert.Equal(0, Quantity(serial).Rows.Count)
        Assert.Equal({"5", "انتهت صلاحيته"}, Read("SELECT QUANTITY, DISTRUCT_RESON FROM DISTRUCT_PH_TABLE WHERE ENTRY_SN = @p0", serial).Rows(0).ItemArray.Select(Function(v) v.ToString))
    End Sub

    <Fact>
    Public Sub SearchShowsOnlyTheUnitAndItem()
        ' Numbers left unused below them, as after a deleted unit and item.
        Db.Execute("INSERT INTO UNIT_TABLE VALUES (@p0, 'كرتون')", (Db.NextNumber("UNIT_TABLE", "UNIT_NO") + 1).ToString)
        Db.Execute("INSERT INTO ITEM_TABLE VALUES (@p0, 'كرتون')", (Db.NextNumber("ITEM_TABLE", "ITEM_NO") + 1).ToString)
        Dim serial As String = Stock("قطرة", 7, 1)
        Stock("لصقة", 3, 1)
        Using f As New ph_out_dist
            f.Show()
            ' Positions are taken from the form's DataSet2 rows. This holds only if lstunit and
            ' lstitem list those rows in the same order.
            f.lstunit.SelectedIndex = f.DataSet2.UNIT_TABLE.Rows.Cast(Of DataRow)().ToList().FindIndex(Function(r) r("UNIT_NAME").ToString.Trim = "قطرة")
            f.lstitem.SelectedIndex = f.DataSet2.ITEM_TABLE.Rows.Cast(Of DataRow)().ToList().FindIndex(Function(r) r("ITEM_NAME").ToString.Trim = "قطرة")
            f.Button1.PerformClick()
            ' The other stock row has a different unit and item, so only the serial of the 7-unit
            ' row may show.
            Assert.Equal({serial}, f.listgrd.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("التسلسلي").Value.ToString.Trim))
        End Using
    End Sub
End Class
