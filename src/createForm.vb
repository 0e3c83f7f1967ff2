''' <summary>
''' Picks a patient by university number, clinic health number or the search dialog, then saves a
''' new form row for them. Each path asks mainfrm for the student's data and refuses the student if
''' the health number is 0 or the term is unpaid. Success fills the name and number boxes and
''' disables the number box. Button1 uses that disabled box as its sign that a lookup succeeded
''' before inserting the row.
''' </summary>
Public Class createForm

    Private Sub PNumberTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PNumberTxt.KeyPress, NameTxt.KeyPress
        ' Codes below 14, such as backspace 8 and Enter 13, and digits 48–57 pass, and Chr(0)
        ' cancels the rest. Typing 'a' (97) is dropped. Because NameTxt shares this handler, it
        ' also takes only digits, and Enter there looks up PNumberTxt's text.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        ElseIf Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            If mainfrm.isStudent(PNumberTxt.Text) Then

                'checking if he paid
                If Not mainfrm.ispaid(Val(PNumberTxt.Text)) Then
                    MsgBox("هذا الطالب لم يدفع لهذا الفصل")
                    Exit Sub
                End If

                ' This local hides the class field st, so this path leaves the field unchanged.
                Dim st As SudentStuct
                st = mainfrm.getStdata(Val(PNumberTxt.Text))
                ' A health number of 0 means the student has no clinic record.
                If st.HealthNo = 0 Then
                    MsgBox("هذا المريض ليس لديه سجل في العيادة")
                    Exit Sub
                End If
                ' Disabling PNumberTxt unlocks saving in Button1, and disabling Button2 stops a
                ' search from replacing the chosen student.
                healthNoTxt.Enabled = False
                PNumberTxt.Enabled = False

                Button2.Enabled = False

                NameTxt.Text = st.Name
                healthNoTxt.Text = st.HealthNo

                Exit Sub
            End If
            MsgBox("الرقم الذي ادخلته غير صحيح")
            PNumberTxt.Text = Nothing
        End If
    End Sub

    Private Sub healthNoTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles healthNoTxt.KeyPress
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        ElseIf Convert.ToInt16(e.KeyChar) <> Keys.Enter Then
            Exit Sub
        Else

            ' This path and Button2 store the result in the shared field st.
            st = mainfrm.getStdataBYHealth(Val(healthNoTxt.Text))

            If st.HealthNo = 0 Then
                MsgBox("لا يوجد لهذا المريض سجل طبي ")
                healthNoTxt.Text = ""

            ElseIf Not st.IsPaid Then
                MsgBox("هذا الطالب لم يدفع لهذا الفصل")
            Else
                NameTxt.Text = st.Name
                healthNoTxt.Text = st.HealthNo.ToString
                PNumberTxt.Text = st.number

                NameTxt.Enabled = False
                PNumberTxt.Enabled = False
                healthNoTxt.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Holds the last record looked up by health number or search.
    ''' </summary>
    Dim st As SudentStuct
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An enabled number box means no lookup has succeeded yet.
        If PNumberTxt.Enabled Then
            MsgBox("يرجى الدخال رقم المريض")
            Exit Sub
        End If
        Try
            ' Val gives 0 for text with no leading digits, so an empty form number is saved as 0.
            ForM_TABLETableAdapter1.Insert(takenformdate.Text, Val(healthNoTxt.Text), 1, Val(formNo.Text))
            MsgBox("تم اضافة النموذج بنجاح")
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        st_search.ShowDialog(Me)
        ' A student number of 0 is taken to mean no student was chosen in the dialog.
        If Not appvar.student_number = 0 Then
            st = mainfrm.getStdata(appvar.student_number)
            If st.HealthNo = 0 Then
                MsgBox("هذا المريض ليس لديه سجل في العيادة")
                Exit Sub
            End If
            If Not st.IsPaid Then
                MsgBox("هذا الطالب لم يدفع لهذا الفصل")
                Exit Sub
            End If
            NameTxt.Text = st.Name
            healthNoTxt.Text = st.HealthNo.ToString
            PNumberTxt.Text = st.number

            NameTxt.Enabled = False
            PNumberTxt.Enabled = False
            healthNoTxt.Enabled = False
        End If
    End Sub

    Private Sub formNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles formNo.KeyPress
        ' Same filter as the other boxes, but Enter does nothing here.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = Chr(0)
        Else

        End If
    End Sub

    Private Sub createForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' In VB an empty string equals Nothing, so an empty box skips the automatic lookup.
        If Not (PNumberTxt.Text = Nothing) Then
            PNumberTxt.Focus()
            ' When the caller has already filled the university number, Enter on the box runs
            ' the same lookup as typing it. It is handed to the box itself: under Mono, SendKeys
            ' types into the window that was active before this one.
            PNumberTxt_KeyPress(PNumberTxt, New KeyPressEventArgs(ControlChars.Cr))
        End If
    End Sub
End Class
