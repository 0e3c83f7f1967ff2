''' <summary>
''' Runs the clinic screen for an employee's visit. An employee is loaded by a search dialog, by
''' employee number or by health number. Each path loads the record into the same text boxes and
''' then calls disableInputs and enableTabs, which lock the lookup and open the entry group boxes.
''' Button4 and Button5 store the chosen diagnosis and treatment numbers in dignum and trnum, which
''' regviste_Click later saves. Vacation and visit history grids reload from the health number each
''' time their tab is selected, once an employee is loaded.
''' </summary>
Public Class doctoremfrm
    ''' <summary>
    ''' Diagnosis number from the last successful Button4 pick; stays 0 until a pick succeeds.
    ''' </summary>
    Private dignum As Integer
    ''' <summary>
    ''' Treatment number from the last successful Button5 pick; stays 0 until a pick succeeds.
    ''' </summary>
    Private trnum As Integer
    Private Sub doctoremfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable2TableAdapter.Fillby(Me.DataSet2.DataTable2)

        Me.txtEmno.Focus()
    End Sub

    Private Sub btndvsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndvsearch.Click
        'select employee number from button search
        'make information set 
        Dim search As New EmployeeSearch
        search.ShowDialog(Me)
        Dim data As employee
        Dim num As Double
        ' If reading the number or closing the dialog throws, the handler returns and nothing is
        ' loaded.
        Try
            num = search.getnumber()
            search.Close()
        Catch
            Return
        End Try

        ' Each failed check shows a message and stops, leaving the inputs enabled for another try.
        If Not mainfrm.IsEmployeeInClinic(num.ToString) Then
            MsgBox("هذا الموظف ليس له سجل بالعيادة")
            Return
        End If
        If Not mainfrm.isWorking(num.ToString) Then
            MsgBox("هذا الموظف لم يعد يعمل في الجامعة")
            Return
        End If

        data = mainfrm.getEmdata(num)
        With data
            Me.txtalleg.Text = .ALLERGIES
            Me.txtblood.Text = .blood_type
            Me.txtfamily.Text = .FAMILY_HISTORY
            Me.txtname.Text = .Name
            Me.txtphone.Text = .Phone
            Me.txtEmno.Text = .number
            Me.txtEmHealthno.Text = .HealthNo
        End With
        disableInputs()
        enableTabs()

    End Sub

    ''' <summary>
    ''' Disabling txtEmno also marks the form as "employee loaded", which TabControl1_Selecting
    ''' tests before filling the history grids.
    ''' </summary>
    Private Function disableInputs()
        Me.txtEmno.Enabled = False
        Me.txtEmHealthno.Enabled = False
        Me.btndvsearch.Enabled = False

    End Function

    Private Function enableTabs()
        Me.gpxInformation.Visible = True
        Me.gpxvaction.Enabled = True
        Me.gpxvisate.Enabled = True
        '
        'get data for current visite
        '
        vistedate.Text = Date.Now.Date
        ' The parts are not zero-padded, so 09:05:03 becomes "9:5:3". This text is joined to
        ' vistedate when the visit is saved.
        vistetime.Text = Date.Now.Hour.ToString + ":" + Date.Now.Minute.ToString + ":" + Date.Now.Second.ToString
    End Function

    Private Sub txtEmno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEmno.KeyPress
        Dim data As employee
        Dim num As Double
        ' Lets only digits (48 to 57) and control codes below 14, such as backspace (8) and Enter
        ' (13), reach the box. For example, 'a' (97) is replaced by ChrW(0).
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then

            e.KeyChar = ChrW(0)
        End If
        ' Only Enter runs the lookup; a blocked key now has code 0, so it returns here too.
        If (Convert.ToInt16(e.KeyChar) <> Keys.Enter) Then
            Return
        End If
        ' Only this check clears and refocuses the box; the later checks leave the typed number in
        ' place.
        If Not mainfrm.isEmployee(txtEmno.Text) Then
            MsgBox("هذا الهذا الرقم سجل في الجامعة")
            txtEmno.Text = ""
            txtEmno.Focus()
            Return
        End If
        num = Val(txtEmno.Text)
        If Not mainfrm.IsEmployeeInClinic(num.ToString) Then
            MsgBox("هذا الموظف ليس له سجل بالعيادة")
            Return
        End If
        If Not mainfrm.isWorking(num.ToString) Then
            MsgBox("هذا الموظف لم يعد يعمل في الجامعة")
            Return
        End If
        data = mainfrm.getEmdata(num)
        With data
            Me.txtalleg.Text = .ALLERGIES
            Me.txtblood.Text = .blood_type
            Me.txtfamily.Text = .FAMILY_HISTORY
            Me.txtname.Text = .Name
            Me.txtphone.Text = .Phone
            Me.txtEmno.Text = .number
            Me.txtEmHealthno.Text = .HealthNo
        End With
        disableInputs()
        enableTabs()

    End Sub


    Private Sub txtEmHealthno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEmHealthno.KeyPress
        Dim data As employee

        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then

            e.KeyChar = ChrW(0)
        End If
        If (Convert.ToInt16(e.KeyChar) <> Keys.Enter) Then
            Return
        End If

        ' Non-digit text gives Val 0, so the lookup runs with health number 0.
        data = mainfrm.getEmdataByhealthNo(CInt(Val(txtEmHealthno.Text)))

        ' A record whose number evaluates to 0 is treated as not found.
        If Val(data.number) = 0 Then
            MsgBox("هذا الرقم غير موجود في العيادة")
            txtEmHealthno.Text = ""
            txtEmHealthno.Focus()
            Return
        End If
        ' The working status comes from the record itself, not from a separate mainfrm call as on
        ' the other paths.
        If Not data.IsWorking Then
            MsgBox("هذا الموظف لم يعد يعمل في الجامعة")
            Return
        End If
        With data
            Me.txtalleg.Text = .ALLERGIES
            Me.txtblood.Text = .blood_type
            Me.txtfamily.Text = .FAMILY_HISTORY
            Me.txtname.Text = .Name
            Me.txtphone.Text = .Phone
            Me.txtEmno.Text = .number
            Me.txtEmHealthno.Text = .HealthNo
        End With
        disableInputs()
        enableTabs()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not IsFormFilled(Me.gpxvaction.Controls) Then
            MsgBox("رجاء ملأ كافة الحقول")
            Return
        End If
        Try
            ' The vacation is keyed by health number; days goes through Val, so an empty box
            ' stores 0.
            Me.ViC_EMP_TABLETableAdapter1.Insert(Val(txtEmHealthno.Text), Me.txtVacdig.Text, txtVacdate.Text, Me.txtVactreat.Text, Val(txtVacdays.Text), Me.txtVacdoctot.Text)
            MsgBox("تم تسجيل الزيارة بنجاح")
            ' The form closes only after a successful insert; on an exception, the entries stay
            ' for correction.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' If getname, getnumber or Close throws, the diagnosis text is cleared, but dignum keeps
        ' its earlier value.
        IllList.ShowDialog(Me)
        Try
            Me.vistedig.Text = IllList.getname()
            dignum = IllList.getnumber
            IllList.Close()
        Catch
            Me.vistedig.Text = Nothing
            Return
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' On an exception the treatment text is cleared, but trnum keeps its earlier value.
        treat_list.ShowDialog(Me)
        Try
            Me.vistetreat.Text = treat_list.getname()
            trnum = treat_list.getnumber
            treat_list.Close()
        Catch
            Me.vistetreat.Text = Nothing
            Return
        End Try

    End Sub

    Private Sub regviste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regviste.Click
        If Not IsFormFilled(Me.gpxvisate.Controls) Then
            MsgBox("رجاء ملأ كافة الحقول")
            Return
        End If
        Try
            ' Saves the stored dignum and trnum, the combined date and time text, and
            ' appvar.emp_num alongside the health number.
            Me.HealtH_EM_TABLETableAdapter1.Insert(Val(txtEmHealthno.Text), dignum, trnum, vistedate.Text + " " + vistetime.Text, appvar.emp_num)
            MsgBox("تم تسجيل الزيارة للمريض")
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting
        ' Before an employee is loaded, txtEmno is still enabled, so the grids are not queried.
        If txtEmno.Enabled Then
            Return
        End If
        ' Tab 2 shows vacations and tab 1 shows visits; both are fetched again on every selection,
        ' so new rows appear.
        If e.TabPageIndex = 2 Then
            'vacation grid view handalling
            Me.dgvEmVac.DataSource = VIC_EMP_TABLE1TableAdapter.GetDataByhealth(Val(txtEmHealthno.Text))
            dgvEmVac.Refresh()
        End If
        If e.TabPageIndex = 1 Then
            'vaisate grid view handalling
            Me.dgvEmvisate.DataSource = Me.DataTable3TableAdapter.GetDataByHealth(Val(txtEmHealthno.Text))
            dgvEmvisate.Refresh()
        End If
    End Sub

    Private Sub txtVacdays_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVacdays.KeyPress
        ' Applies the same digit-only filter as the number boxes, but with no Enter action.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = ChrW(0)
        End If
    End Sub


End Class
