''' <summary>
''' A form that adds a college employee to the clinic table under a new health number. On load it
''' proposes the next health number. The employee is chosen in one of two ways: typing a number and
''' pressing Enter, or picking from the search dialog. Either way, disable() then locks the employee
''' fields. The save button checks the form, then the ratio, then that an employee is chosen, then
''' that the employee is working, and then that no clinic record exists yet. Only after all of these
''' pass does it insert the row and close the form.
''' </summary>
Public Class new_clinic_emp

    Private Sub pertxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pertxt.KeyPress
        If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        ' This keeps digits, control codes below 14 (such as backspace 8 and Enter 13) and the
        ' period (46). For example, "a" (97) is blanked, while "0.5" can be typed.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            If Convert.ToInt16(e.KeyChar) = 46 Then
                Exit Sub
            End If
            e.KeyChar = Chr(0)
        Else
        End If
    End Sub

    Private Sub new_clinic_emp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The health number is the highest one in the clinic plus one, padded to 8 digits. For
        ' example, a highest of 41 gives "00000042".
        heathnotxt.Text = Format(CliniC_EMP_TABLETableAdapter1.GetData.Rows.Cast(Of DataRow).Select(Function(r) Val(r("HEALTH_NO"))).DefaultIfEmpty().Max() + 1, "00000000")

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub emnumbertxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles emnumbertxt.KeyPress
        If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            ' Only a number that passes isEmployee is kept. It is padded to 11 digits, so "123"
            ' becomes "00000000123", and the employee fields are then locked.
            If mainfrm.isEmployee(emnumbertxt.Text) = True Then
                Dim nt As DataTable = CollegE_EMP_TABLETableAdapter1.NumberSearch(Val(emnumbertxt.Text))
                emnametxt.Text = nt.Rows(0)("EM_NAME")
                emnumbertxt.Text = Format(Val(emnumbertxt.Text), "00000000000")
                disable()
            Else
                MsgBox("لا يوجد موظف بهذا الرقم")
                emnumbertxt.Text = ""
                Exit Sub
            End If

        End If


        ' This is the same filter as pertxt but without the period exception, so only whole
        ' numbers can be typed.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If alprojectfunctions.IsFormFilled(Controls) = False Then
            MsgBox("يرجى ملأ النمذوج كاملا")
            Exit Sub
        End If
        ' The ratio is a fraction where 1 means 100, so 0.5 is accepted and 1.5 is rejected.
        If Val(pertxt.Text) > 1 Then
            MsgBox("لايمكن ان تكون نسبة التحمل اكبر من 1 اي 100")
            pertxt.Focus()
            Exit Sub
        End If
        ' Only disable() turns off the search button. An enabled button therefore means no
        ' employee has been confirmed yet.
        If adsearchbtn.Enabled = True Then
            MsgBox("ادخل رقم الطالب اولا")
            Exit Sub
        End If
        If mainfrm.isWorking(emnumbertxt.Text) = False Then
            MsgBox("هذا الموظف ليس على رأس عمله")
            Exit Sub
        End If
        If mainfrm.IsEmployeeInClinic(emnumbertxt.Text) = True Then
            MsgBox("يوجد لهذا الموظف سجل في العيادة")
            Exit Sub
        End If
        Try
            ' The health number inserted is the one proposed on load, not a fresh maximum.
            CliniC_EMP_TABLETableAdapter1.Insert(Val(emnumbertxt.Text), Val(heathnotxt.Text), bloodtxt.Text, histxt.Text, alltxt.Text, Val(pertxt.Text))
            MsgBox("تم اضافة الموظف الى العيادة بنجاح")
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub adsearchbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adsearchbtn.Click
        EmployeeSearch.ShowDialog(Me)
        Try
            emnametxt.Text = EmployeeSearch.getname
            emnumbertxt.Text = Format(EmployeeSearch.getnumber, "00000000000")
            itemList.Close()
            ' If the dialog returns 0 as the number, nothing was chosen. The field is cleared and
            ' left editable. Any exception here is ignored.
            If Val(emnumbertxt.Text) = 0 Then
                emnumbertxt.Text = ""
                Exit Sub
            End If
            disable()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' This locks the employee name, number and search button so the chosen employee can't be
    ''' changed before saving. It always returns Nothing.
    ''' </summary>
    Private Function disable()
        emnametxt.Enabled = False
        emnumbertxt.Enabled = False
        adsearchbtn.Enabled = False
        Return Nothing
    End Function

    Private Sub bloodtxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles bloodtxt.KeyPress
        ' Enter moves focus to the next control as a Tab would. The same applies in the other text
        ' boxes.
        If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub histxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles histxt.KeyPress
        If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub alltxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles alltxt.KeyPress
        If Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
