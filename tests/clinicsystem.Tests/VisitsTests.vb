''' <summary>
''' Exercises the doctor's employee screen: finding an employee by registry or health number,
''' recording a visit and a sick leave, refusing employees who lack a working clinic record, and
''' listing the drug stock. It also covers the illness and treatment pick lists the screen opens.
''' The constructor prepares the test database through Db.Use, and Employee seeds registry and
''' clinic rows. Find opens the screen and presses Enter in one search box, while Pick selects a
''' list entry by its trimmed text and double-clicks it. Saved visits and leaves are checked by
''' opening a second screen and reading its grids' DataTables.
''' </summary>
Public Class VisitsTests

    Public Sub New()
        Db.Use()
    End Sub

    ''' <summary>A registry employee; with a health number, also in the clinic.</summary>
    Private Sub Employee(ByVal number As String, ByVal name As String, ByVal health As String, Optional ByVal working As Integer = 1)
        ' The working column defaults to 1; passing 0 seeds an employee who no longer works.
        Db.Execute("INSERT INTO COLLEGE_EMP_TABLE VALUES (@p0, @p1, @p2)", number, name, working)
        ' With health set to Nothing, only the registry row exists. The clinic row carries fixed
        ' history, allergy and percentage values.
        If health IsNot Nothing Then Db.Execute("INSERT INTO CLINIC_EMP_TABLE VALUES (@p0, @p1, 'O+', 'سكري', 'البنسلين', 0.25)", number, health)
    End Sub

    ''' <summary>Opens doctoremfrm and finds an employee by typing number + Enter into box.</summary>
    Private Function Find(ByVal box As Func(Of doctoremfrm, TextBox), ByVal number As String) As doctoremfrm
        Dim f As New doctoremfrm
        Ui.Run(Sub()
                   f.Show()
                   box(f).Text = number
                   ' The search runs from the box's KeyPress handler, so a raised carriage return
                   ' is enough here.
                   Ui.Press(box(f), ControlChars.Cr)
               End Sub)
        Return f
    End Function

    Private Sub Pick(ByVal list As ListBox, ByVal item As String)
        ' FindIndex gives -1 when no entry matches, which leaves the list with nothing selected.
        list.SelectedIndex = list.Items.Cast(Of Object)().ToList().FindIndex(Function(i) i.ToString().Trim() = item)
        Ui.DoubleClick(list)
    End Sub

    <Fact>
    Public Sub RecordAVisit()
        Employee("5101", "سالم الزائر", "5201")
        Db.Execute("INSERT INTO CLINIC_STUFF_TABLE VALUES ('55', 'طبيب العيادة', 'طبيب', 2, 'doc', 'doctor', 1)")
        Db.Execute("INSERT INTO ILLNESS_TABLE VALUES ('951', 'صداع نصفي')")
        Db.Execute("INSERT INTO TREATMENT_TABLE VALUES ('961', 'مسكن')")
        ' The signed-in staff number matches staff row 55, whose name must appear on the saved
        ' visit.
        appvar.emp_num = 55
        Dim f As doctoremfrm = Find(Function(d) d.txtEmno, "5101")
        Assert.Equal("سالم الزائر", f.txtname.Text)
        Assert.Equal("5201", f.txtEmHealthno.Text)
        ' These answer the illness and treatment dialogs that Button4 and Button5 open on the
        ' visits tab.
        Ui.Answer(Of IllList)(Sub(l) Pick(l.ListBox1, "صداع نصفي"))
        Ui.Answer(Of treat_list)(Sub(t) Pick(t.ListBox1, "مسكن"))
        Ui.Run(Sub()
                   f.TabControl1.SelectedIndex = 1
                   f.Button4.PerformClick()
                   f.Button5.PerformClick()
                   f.regviste.PerformClick()
               End Sub)
        Assert.Equal({"تم تسجيل الزيارة للمريض"}, Ui.Messages)
        ' Saving a visit disposes the screen, so a fresh one is opened below to read the visit
        ' back.
        Assert.True(f.IsDisposed)

        Using g As doctoremfrm = Find(Function(d) d.txtEmHealthno, "5201")
            Assert.Equal("5101", g.txtEmno.Text)
            g.TabControl1.SelectedIndex = 1
            Dim visit As DataRow = CType(g.dgvEmvisate.DataSource, DataTable).Rows.Cast(Of DataRow)().Single()
            ' The single visit row must carry the chosen illness, the chosen treatment and the
            ' doctor's name.
            Assert.Equal({"صداع نصفي", "مسكن", "طبيب العيادة"}, {"المرض", "التشخيص", "اسم الموظف"}.Select(Function(c) visit(c).ToString().Trim()))
            ' Only the date part is compared, since the visit is stamped with the current time.
            Assert.Equal(Today, CDate(visit("تاريخ ووقت الزيارة")).Date)
        End Using
    End Sub

    <Fact>
    Public Sub RecordALeave()
        Employee("5102", "ليلى المجازة", "5202")
        Dim f As New doctoremfrm
        Ui.Answer(Of EmployeeSearch)(Sub(s) Pick(s.ListBox1, "ليلى المجازة"))
        Ui.Run(Sub()
                   f.Show()
                   f.btndvsearch.PerformClick()
                   f.TabControl1.SelectedIndex = 2
                   ' This first Button2 press comes before the fields are filled and must be
                   ' refused. The second press, after the fields are filled, saves the leave.
                   f.Button2.PerformClick()
                   f.txtVacdig.Text = "التهاب رئوي"
                   f.txtVactreat.Text = "مستشفى المدينة"
                   f.txtVacdoctot.Text = "د. خالد"
                   f.txtVacdate.Value = New Date(2024, 3, 10)
                   f.txtVacdays.Text = "5"
                   f.Button2.PerformClick()
               End Sub)
        Assert.Equal({"رجاء ملأ كافة الحقول", "تم تسجيل الزيارة بنجاح"}, Ui.Messages)

        Using g As doctoremfrm = Find(Function(d) d.txtEmno, "5102")
            g.TabControl1.SelectedIndex = 2
            Dim leave As DataRow = CType(g.dgvEmVac.DataSource, DataTable).Rows.Cast(Of DataRow)().Single()
            ' The day count is compared as text, "5".
            Assert.Equal({"التهاب رئوي", "مستشفى المدينة", "5", "د. خالد"}, {"التشخيص", "الجهة الموفدة", "عدد الايام", "الطبيب المعتمد"}.Select(Function(c) leave(c).ToString()))
            Assert.Equal(New Date(2024, 3, 10), CDate(leave("تاريخ الاجازة")).Date)
        End Using
    End Sub

    <Fact>
    Public Sub EmployeeWithoutAWorkingClinicRecordIsRefused()
        Employee("5103", "عامل بلا ملف", Nothing)
        Employee("5104", "متقاعد", "5204", 0)
        Using f As New doctoremfrm
            Ui.Run(Sub()
                       f.Show()
                       ' 5999 is unknown, 5103 has no clinic record, and 5104 has stopped working.
                       ' The health numbers 5999 and 5204 then repeat the unknown and not-working
                       ' cases, giving five messages in this order.
                       For Each number As String In {"5999", "5103", "5104"}
                           f.txtEmno.Text = number
                           Ui.Press(f.txtEmno, ControlChars.Cr)
                       Next
                       For Each health As String In {"5999", "5204"}
                           f.txtEmHealthno.Text = health
                           Ui.Press(f.txtEmHealthno, ControlChars.Cr)
                       Next
                   End Sub)
            Assert.Equal({"هذا الهذا الرقم سجل في الجامعة", "هذا الموظف ليس له سجل بالعيادة", "هذا الموظف لم يعد يعمل في الجامعة", "هذا الرقم غير موجود في العيادة", "هذا الموظف لم يعد يعمل في الجامعة"}, Ui.Messages)
            Assert.True(f.txtEmno.Enabled)
            ' After every refusal, the visit and leave groups must still be disabled.
            Assert.False(f.gpxvisate.Enabled Or f.gpxvaction.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub MedicineListShowsTheStock()
        Dim item As Integer = Db.NextNumber("ITEM_TABLE", "ITEM_NO")
        Dim unit As Integer = Db.NextNumber("UNIT_TABLE", "UNIT_NO")
        Db.Execute("INSERT INTO ITEM_TABLE VALUES (@p0, 'دواء الحلق')", item.ToString)
        Db.Execute("INSERT INTO UNIT_TABLE VALUES (@p0, 'زجاجة')", unit.ToString)
        ' The stock row joins the new item and unit keys and carries serial 5101, which is how it
        ' is found below.
        Db.Execute("INSERT INTO AVAILABLE_DRUGS VALUES (@p0, @p1, 30, @p2, 2.5, '5101')", item.ToString, unit.ToString, New Date(2027, 1, 31))
        Using f As New doctoremfrm
            f.Show()
            ' DataTable2 is filled when the screen is shown.
            Dim stock As DataRow = f.DataSet2.DataTable2.Rows.Cast(Of DataRow)().Single(Function(r) r("الرقم التسلسلي").ToString() = "5101")
            Assert.Equal({"دواء الحلق", "زجاجة", "30"}, {"اسم الدواء", "الوحدة", "الكمية"}.Select(Function(c) stock(c).ToString().Trim()))
            Assert.Equal(New Date(2027, 1, 31), stock("تاريخ الانتهاء"))
        End Using
    End Sub

    <Fact>
    Public Sub AddAnIllnessAndFilter()
        Db.Execute("INSERT INTO ILLNESS_TABLE VALUES ('952', 'زكام')")
        Using l As New IllList
            l.Show()
            ' The number is read before adding, and the added illness is expected to receive it.
            Dim number As Integer = Db.NextNumber("ILLNESS_TABLE", "ILL_NO")
            l.TextBox1.Text = "حمى القش"
            l.Button1.PerformClick()
            Assert.Contains("زكام", l.ListBox1.Items.Cast(Of String)())
            l.TextBox1.Text = "حمى"
            ' Typing into TextBox1 filters the list down to the entries that contain the text.
            Assert.Equal({"حمى القش"}, l.ListBox1.Items.Cast(Of String)())
            l.ListBox1.SelectedIndex = 0
            Assert.Equal(number, l.getnumber())
        End Using
    End Sub

    <Fact>
    Public Sub AddATreatmentButNotAnEmptyOne()
        Db.Execute("INSERT INTO TREATMENT_TABLE VALUES ('962', 'راحة')")
        Using t As New treat_list
            Dim count As Integer
            Dim number As Integer = Db.NextNumber("TREATMENT_TABLE", "T_NO")
            Ui.Run(Sub()
                       t.Show()
                       count = t.ListBox1.Items.Count
                       ' Clicking with an empty box must be refused with a single message and add
                       ' nothing. Only the second click adds an entry.
                       t.Button1.PerformClick()
                       t.TextBox1.Text = "كمادات باردة"
                       t.Button1.PerformClick()
                   End Sub)
            Assert.Equal({"لا تسطيع اضافة حقل فارغ"}, Ui.Messages)
            ' Exactly one entry was added, from the second click.
            Assert.Equal(count + 1, t.ListBox1.Items.Count)
            t.TextBox1.Text = "كمادات"
            Assert.Equal({"كمادات باردة"}, t.ListBox1.Items.Cast(Of String)())
            t.ListBox1.SelectedIndex = 0
            Assert.Equal(number, t.getnumber())
        End Using
    End Sub
End Class
