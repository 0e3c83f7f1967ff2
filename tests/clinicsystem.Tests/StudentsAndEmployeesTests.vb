''' <summary>
''' Drives the form issue and return screens, the per-student forms list, the employee clinic
''' registration screen and the students report against the test database that the constructor
''' prepares through Db.Use. Student seeds a registry student and, when given a health number, a
''' clinic file. FormOperation seeds a form operation, and FormNumbers reads back the form numbers
''' stored for a health number and an operation type. In these tests, type 1 is written on issue and
''' type 0 on return. Enter imitates the message loop, so that each screen's own key handling looks
''' the person up. Dialogs and message boxes are answered and recorded through Ui.Run, and each test
''' checks both the recorded messages and the stored rows.
''' </summary>
Public Class StudentsAndEmployeesTests

    Public Sub New()
        ' xUnit builds a new instance for each test, so the database is prepared again before
        ' every test in this class.
        Db.Use()
    End Sub

    ''' <summary>A student in the registry; with a clinic file when healthNo is given.</summary>
    Private Sub Student(ByVal number As String, ByVal name As String, ByVal paid As Integer, Optional ByVal healthNo As String = Nothing)
        ' The paid argument is 1 for a paid student and 0 for an unpaid one. When healthNo is
        ' Nothing, no clinic row is written, which is what the no-file case relies on.
        Db.Execute("INSERT INTO COLLEGE_ST_TABLE (ST_NO, ST_NAME, ISPAID) VALUES (@p0, @p1, @p2)", number, name, paid)
        If healthNo IsNot Nothing Then Db.Execute("INSERT INTO CLINIC_STUDENT_TABLE (ST_NO, HEALTH_NO, BLOOD_GROUP) VALUES (@p0, @p1, 'O+')", number, healthNo)
    End Sub

    ''' <summary>Enter in box as the message loop hands it on: first to the form's dialog keys, then to KeyPress.</summary>
    Private Sub Enter(ByVal box As Control)
        ' &H100 is the Windows key-down message. PreProcessMessage returns True when the form's
        ' dialog-key handling consumed Enter. Only when it did not is a carriage return raised
        ' through KeyPress, so a screen never handles the same Enter twice.
        Dim key As Message = Message.Create(box.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
        If Not box.PreProcessMessage(key) Then Ui.Press(box, ControlChars.Cr)
    End Sub

    Private Sub FormOperation(ByVal healthNo As String, ByVal type As Integer, ByVal formNo As String)
        ' The insert names no columns, so it relies on FORM_TABLE's own column order. The date is
        ' fixed because no test reads it back.
        Db.Execute("INSERT INTO FORM_TABLE VALUES (@p0, @p1, @p2, @p3)", New Date(2024, 3, 1), healthNo, type, formNo)
    End Sub

    Private Function FormNumbers(ByVal healthNo As String, ByVal type As Integer) As String()
        ' Trim drops any padding on the stored form number so that it compares with plain strings
        ' such as "71". An empty array means there is no operation of that type for that health
        ' number.
        Return New DataSet2TableAdapters.FORM_TABLETableAdapter().operationSearch(healthNo, type).Cast(Of DataSet2.FORM_TABLERow)().Select(Function(r) r.ID_FORM.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub IssueAFormToAStudentFoundByName()
        Student("4101", "سعاد الحربي", 1, "4101")
        Using f As New createForm
            ' The partial name must still list the student. Double-clicking the first entry is
            ' what hands the student back to createForm.
            Ui.Answer(Of st_search)(Sub(s)
                                        s.TextBox1.Text = "سعاد الحر"
                                        s.ListBox1.SelectedIndex = 0
                                        Ui.DoubleClick(s.ListBox1)
                                    End Sub)
            Ui.Run(Sub()
                       f.Show()
                       ' Button2 opens the search dialog answered above. Button1 then issues form
                       ' 71 to the student it returned.
                       f.Button2.PerformClick()
                       f.formNo.Text = "71"
                       f.Button1.PerformClick()
                   End Sub)
            Assert.Equal({"تم اضافة النموذج بنجاح"}, Ui.Messages)
            ' The issued form is stored as type 1 under the student's health number.
            Assert.Equal({"71"}, FormNumbers("4101", 1))
        End Using
    End Sub

    <Fact>
    Public Sub UnpaidStudentOrStudentWithoutFileGetsNoForm()
        Student("4102", "طالب لم يدفع", 0, "4102")
        Student("4108", "طالب بلا ملف", 1)
        ' By university number, and the unpaid one also by health number.
        For Each c In {({"4102", "هذا الطالب لم يدفع لهذا الفصل", "number"}), ({"4108", "هذا المريض ليس لديه سجل في العيادة", "number"}), ({"4102", "هذا الطالب لم يدفع لهذا الفصل", "health"})}
            Using f As New createForm
                Dim box As TextBox = If(c(2) = "number", f.PNumberTxt, f.healthNoTxt)
                Ui.Run(Sub()
                           f.Show()
                           box.Text = c(0)
                           Enter(box)
                           f.formNo.Text = "72"
                           f.Button1.PerformClick()
                       End Sub)
                ' Button1 after a refusal yields the second message. This shows that the refused
                ' student was not kept as the current patient.
                Assert.Equal({c(1), "يرجى الدخال رقم المريض"}, Ui.Messages)
            End Using
        Next
        Assert.Empty(FormNumbers("4102", 1))
        ' No form may have been stored under health number 0 either.
        Assert.Empty(FormNumbers("0", 1))
    End Sub

    <Fact>
    Public Sub TakeAFormBackByHealthNumber()
        Student("4103", "منى سالم", 1, "4103")
        FormOperation("4103", 1, "73")
        Using f As New formretrival
            Ui.Run(Sub()
                       f.Show()
                       ' The zero-padded health number must still find the record for 4103.
                       f.healthNoTxt.Text = "00004103"
                       Enter(f.healthNoTxt)
                       f.formNo.Text = "73"
                       f.Button1.PerformClick()
                   End Sub)
            Assert.Equal({"تم ارجاع النموذج بنجاح"}, Ui.Messages)
            ' The return is stored as type 0 with the same form number.
            Assert.Equal({"73"}, FormNumbers("4103", 0))
        End Using
    End Sub

    <Fact>
    Public Sub FormNumberNeverIssuedToThatStudentIsNotTakenBack()
        Student("4104", "هند علي", 1, "4104")
        Student("4105", "ريم علي", 1, "4105")
        ' Form 74 was issued to 4105 only, so returning it for 4104 must be refused.
        FormOperation("4105", 1, "74")
        Using f As New formretrival
            Ui.Run(Sub()
                       f.Show()
                       f.PNumberTxt.Text = "4104"
                       Enter(f.PNumberTxt)
                       f.formNo.Text = "74"
                       f.Button1.PerformClick()
                   End Sub)
            Assert.Equal({"تأكد من رقم النموذج"}, Ui.Messages)
            Assert.Empty(FormNumbers("4104", 0))
        End Using
    End Sub

    <Fact>
    Public Sub ListAStudentsFormsAndIssueAndTakeBackFromItsMenus()
        Student("4106", "أمل خالد", 1, "4106")
        FormOperation("4106", 1, "75")
        FormOperation("4106", 0, "75")
        ' Form 75 was issued and returned, while 76 was issued and is still out. So ListBox1
        ' should hold the two issues and ListBox2 the single return.
        FormOperation("4106", 1, "76")
        Using f As New formlists
            Ui.Run(Sub()
                       f.Show()
                       f.stnumbertxt.Text = "00000004106"
                       ' The padded registry number must still resolve to student 4106.
                       Enter(f.stnumbertxt)
                   End Sub)
            Assert.Equal(2, f.ListBox1.Items.Count)
            Assert.Contains(" 75 ", f.ListBox2.Items.Cast(Of String)().Single())
            ' The handler posts its steps with BeginInvoke so that they run once the screen opened
            ' from the menu is up. Hiding the screen afterwards lets the call that showed it
            ' return.
            Ui.Answer(Of createForm)(Sub(c) c.BeginInvoke(Sub()
                                                              c.formNo.Text = "77"
                                                              c.Button1.PerformClick()
                                                              c.Hide()
                                                          End Sub))
            Ui.Run(Sub() f.اصدارToolStripMenuItem.PerformClick())
            ' The new issue 77 shows as the last entry of the issues list.
            Assert.Contains(" 77 ", f.ListBox1.Items.Cast(Of String)().Last())
            Ui.Answer(Of formretrival)(Sub(r) r.BeginInvoke(Sub()
                                                                r.formNo.Text = "76"
                                                                r.Button1.PerformClick()
                                                                r.Hide()
                                                            End Sub))
            ' Returning 76 through prback brings the returns list to two entries.
            Ui.Run(Sub() f.prback.PerformClick())
            Assert.Equal(2, f.ListBox2.Items.Count)
            Assert.Equal({"تم ارجاع النموذج بنجاح"}, Ui.Messages)
        End Using
        ' The issue and return screens opened next from the main menu are new, not this student's.
        Dim forms = Global.clinic_system.My.MyProject.Forms
        Using main As New mainfrm
            main.createFormToolStripMenuItem.PerformClick()
            main.formretrivalToolStripMenuItem.PerformClick()
        End Using
        ' An enabled PNumberTxt on both default instances means neither screen was left locked to
        ' student 4106.
        Assert.True(forms.createForm.PNumberTxt.Enabled)
        Assert.True(forms.formretrival.PNumberTxt.Enabled)
    End Sub

    <Fact>
    Public Sub RegisterAnEmployeeFoundByName()
        Db.Execute("INSERT INTO COLLEGE_EMP_TABLE VALUES ('4201', 'نبيل يوسف', 1)")
        ' A health number left unused below the highest, as after a deleted record.
        Db.Execute("INSERT INTO CLINIC_EMP_TABLE VALUES ('4204', @p0, 'O+', '', '', 0.5)", (Db.NextNumber("CLINIC_EMP_TABLE", "HEALTH_NO") + 1).ToString)
        Dim health As Integer = Db.NextNumber("CLINIC_EMP_TABLE", "HEALTH_NO")
        Using f As New new_clinic_emp
            Ui.Answer(Of EmployeeSearch)(Sub(s)
                                             s.TextBox1.Text = "نبيل يوسف"
                                             s.ListBox1.SelectedIndex = 0
                                             Ui.DoubleClick(s.ListBox1)
                                         End Sub)
            Ui.Run(Sub()
                       f.Show()
                       ' adsearchbtn opens the EmployeeSearch dialog answered above. Fill then
                       ' supplies the medical fields before Button2 saves.
                       f.adsearchbtn.PerformClick()
                       Fill(f)
                       f.Button2.PerformClick()
                   End Sub)
            Assert.Equal({"تم اضافة الموظف الى العيادة بنجاح"}, Ui.Messages)
            ' Trim is needed because the stored health number is compared as text.
            Assert.Equal(health.ToString, New DataSet2TableAdapters.CLINIC_EMP_TABLETableAdapter().numbersearch("4201")(0).HEALTH_NO.Trim)
        End Using
    End Sub

    Private Function ClinicRecordCount(ByVal number As String) As Integer
        Return New DataSet2TableAdapters.CLINIC_EMP_TABLETableAdapter().numbersearch(number).Count
    End Function

    Private Sub Fill(ByVal f As new_clinic_emp)
        f.bloodtxt.Text = "A+"
        f.histxt.Text = "لا يوجد"
        f.alltxt.Text = "لا يوجد"
        ' The percentage is entered as a fraction.
        f.pertxt.Text = "0.25"
    End Sub

    <Fact>
    Public Sub EmployeeNotWorkingOrAlreadyRegisteredIsRefused()
        Db.Execute("INSERT INTO COLLEGE_EMP_TABLE VALUES ('4202', 'موظف متقاعد', 0)")
        Db.Execute("INSERT INTO COLLEGE_EMP_TABLE VALUES ('4203', 'موظف مسجل', 1)")
        Db.Execute("INSERT INTO CLINIC_EMP_TABLE VALUES ('4203', '4203', 'B+', '', '', 0.5)")
        ' Employee 4202 has 0 in the working column, and 4203 already has a clinic row.
        For Each c In {({"4202", "هذا الموظف ليس على رأس عمله"}), ({"4203", "يوجد لهذا الموظف سجل في العيادة"})}
            Using f As New new_clinic_emp
                Ui.Run(Sub()
                           f.Show()
                           f.emnumbertxt.Text = c(0)
                           Enter(f.emnumbertxt)
                           Fill(f)
                           f.Button2.PerformClick()
                       End Sub)
                ' Only the refusal message appears, so Button2 stops without saving anything.
                Assert.Equal({c(1)}, Ui.Messages)
            End Using
        Next
        ' No clinic record may exist for the employee who is not working.
        Assert.Equal(0, ClinicRecordCount("4202"))
    End Sub

    <Fact>
    Public Sub StudentsReportOpens()
        Student("4107", "تقرير الطلاب", 1)
        Using f As New Form1
            f.Show()
            Assert.True(f.CrystalReportViewer1.Visible)
            ' Showing Form1 must fill its data set with the registry students, including the one
            ' seeded here.
            Assert.Contains("تقرير الطلاب", f.DataSet2.COLLEGE_ST_TABLE.Cast(Of DataSet2.COLLEGE_ST_TABLERow)().Select(Function(r) r.ST_NAME))
        End Using
    End Sub
End Class
