''' <summary>
''' Looks up one student, either by student number or by health number, and lists that student's
''' forms with each form's ID and operation date. ListBox1 shows rows from operationSearch with flag
''' 1, and ListBox2 shows rows with flag 0, both keyed by the health number. A successful lookup
''' disables both input fields, and the form uses that disabled health field as the sign that a
''' student is loaded. Only then do the context menus show. They open createForm or formretrival
''' with the student number copied in, and the matching list is rebuilt once the dialog closes.
''' </summary>
Public Class formlists
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
        ' Both lists are emptied here, so results from an earlier student do not stay on screen
        ' next to a new lookup.
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
    End Sub

    Private Sub stnumbertxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles stnumbertxt.KeyPress
        ' Digits (codes 48–57) and control codes below 14 get through, so backspace (8) and Enter
        ' (13) still work. Any other key, such as 'a' (97), is replaced with the null char and
        ' never reaches the box.
        If (System.Convert.ToInt16(e.KeyChar) < 48 Or System.Convert.ToInt16(e.KeyChar) > 57) And (System.Convert.ToInt16(e.KeyChar) >= 14) Then
            e.KeyChar = ChrW(0)
        ElseIf (System.Convert.ToInt16(e.KeyChar) = Keys.Enter) Then
            ' isStudent runs first, so getStdata is only called for a known number. A HealthNo of
            ' 0 in the result means the student has no clinic record.
            If (mainfrm.isStudent(stnumbertxt.Text)) Then
                Dim a As SudentStuct = mainfrm.getStdata(Val(stnumbertxt.Text))
                If a.HealthNo = 0 Then
                    MsgBox("هذا الطالب غير مسجل في العيادة")
                    Exit Sub
                End If
                ' Disabling both fields stops a second lookup and acts as the flag that the menu
                ' handlers test.
                sthealthtxt.Enabled = False
                stnumbertxt.Enabled = False

                nametxt.Text = a.Name
                sthealthtxt.Text = a.HealthNo
                ' The flag 1 query feeds ListBox1, and the flag 0 query below feeds ListBox2. Both
                ' use the health number, not the student number.
                Dim dt As DataTable = Me.ForM_TABLETableAdapter1.operationSearch(a.HealthNo, 1)
                Dim i As Double
                For i = 0 To dt.Rows.Count - 1
                    ListBox1.Items.Add(" رقم المنوذج " + dt.Rows(i)("ID_FORM").ToString + " التاريخ " + dt.Rows(i)("OPRATION_DATE"))
                Next i
                Dim dt2 As DataTable = Me.ForM_TABLETableAdapter1.operationSearch(a.HealthNo, 0)
                For i = 0 To dt2.Rows.Count - 1
                    ListBox2.Items.Add(" رقم المنوذج " + dt2.Rows(i)("ID_FORM").ToString + " التاريخ " + dt2.Rows(i)("OPRATION_DATE"))
                Next i
            Else
                MsgBox("الرقم الذي ادخلته غير صحيح")
                ' The number box is cleared so the user can type a new number.
                stnumbertxt.Text = Nothing
            End If

        End If
    End Sub

    Private Sub ListBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox2.MouseClick

    End Sub

    Private Sub prback_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles prback.MouseMove
        ' The menu stays hidden until a lookup has locked the health field.
        If sthealthtxt.Enabled = False Then
            ContextMenuStrip1.Visible = True
        Else
            ContextMenuStrip1.Visible = False
        End If
    End Sub

    Private Sub اصدارToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles اصدارToolStripMenuItem.MouseMove

        If sthealthtxt.Enabled = True Then
            ContextMenuStrip2.Visible = False
        Else
            ContextMenuStrip2.Visible = True
        End If

    End Sub

    Private Sub اصدارToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اصدارToolStripMenuItem.Click
        createForm.PNumberTxt.Text = stnumbertxt.Text
        createForm.Focus()
        createForm.PNumberTxt.Focus()
        ' The number is set before the dialog opens, so its Shown handler runs the lookup. A form
        ' shown and hidden first would be disabled by its own ShowDialog under Mono.
        createForm.ShowDialog(Me)
        ' Disposed, so that the next issue opens a new dialog and not this student's locked one.
        createForm.Dispose()

        ListBox1.Items.Clear()
        Dim i As Double
        ' The list is cleared and queried again with the locked health field's text, so it shows
        ' the current rows after the dialog returns.
        Dim dt As DataTable = Me.ForM_TABLETableAdapter1.operationSearch(Val(sthealthtxt.Text), 1)
        For i = 0 To dt.Rows.Count - 1
            ListBox1.Items.Add(" رقم المنوذج " + dt.Rows(i)("ID_FORM").ToString + " التاريخ " + dt.Rows(i)("OPRATION_DATE"))
        Next i
    End Sub

    Private Sub prback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prback.Click

        formretrival.PNumberTxt.Text = stnumbertxt.Text
        formretrival.Focus()
        formretrival.PNumberTxt.Focus()
        formretrival.ShowDialog(Me)
        formretrival.Dispose()

        ' The flag 0 list is rebuilt the same way after formretrival closes.
        ListBox2.Items.Clear()
        Dim i As Double
        Dim dt2 As DataTable = Me.ForM_TABLETableAdapter1.operationSearch(Val(sthealthtxt.Text), 0)
        For i = 0 To dt2.Rows.Count - 1
            ListBox2.Items.Add(" رقم المنوذج " + dt2.Rows(i)("ID_FORM").ToString + " التاريخ " + dt2.Rows(i)("OPRATION_DATE"))
        Next i
    End Sub

    Private Sub sthealthtxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sthealthtxt.KeyPress

        If (System.Convert.ToInt16(e.KeyChar) < 48 Or System.Convert.ToInt16(e.KeyChar) > 57) And (System.Convert.ToInt16(e.KeyChar) >= 14) Then
            e.KeyChar = ChrW(0)
        ElseIf (System.Convert.ToInt16(e.KeyChar) = Keys.Enter) Then
            ' The record is found by health number. A returned student number of 0 means no match.
            Dim a As SudentStuct = mainfrm.getStdataBYHealth(Val(sthealthtxt.Text))
            If a.number = 0 Then
                MsgBox("هذا الرقم غير موجود في العيادة")
                Exit Sub
            End If
            sthealthtxt.Enabled = False
            stnumbertxt.Enabled = False

            ' The student number is filled in from the record, because both dialogs take their
            ' PNumberTxt value from this box.
            stnumbertxt.Text = a.number
            nametxt.Text = a.Name
            sthealthtxt.Text = a.HealthNo


            Dim dt As DataTable = Me.ForM_TABLETableAdapter1.operationSearch(a.HealthNo, 1)

            Dim i As Double
            For i = 0 To dt.Rows.Count - 1
                ListBox1.Items.Add(" رقم المنوذج " + dt.Rows(i)("ID_FORM").ToString + " التاريخ " + dt.Rows(i)("OPRATION_DATE"))
            Next i
            Dim dt2 As DataTable = Me.ForM_TABLETableAdapter1.operationSearch(a.HealthNo, 0)
            For i = 0 To dt2.Rows.Count - 1
                ListBox2.Items.Add(" رقم المنوذج " + dt2.Rows(i)("ID_FORM").ToString + " التاريخ " + dt2.Rows(i)("OPRATION_DATE"))
            Next i

        End If
    End Sub
End Class
