''' <summary>
''' Looks up a student's clinic record by personal number or by health number, shows the name and
''' health number, then records a form against that health number. Either lookup disables the key
''' fields. Button1 treats a disabled health-number box as the sign that a student was chosen. It
''' then checks the form number with DoIGetOne before inserting a row dated from load time.
''' </summary>
Public Class formretrival

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub


    ''' <summary>
    ''' Holds the record from the latest lookup; a HealthNo of 0 means no clinic record was found.
    ''' </summary>
    Dim st As SudentStuct

    Private Sub PNumberTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PNumberTxt.KeyPress
        ' Digits (codes 48 to 57) and codes below 14, such as Backspace (8) and Enter (13), pass
        ' through. Any other key is swallowed by replacing it with ChrW(0): for example 'a' (97)
        ' is dropped and '5' (53) is kept.
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = ChrW(0)
        ElseIf Convert.ToInt16(e.KeyChar) = Keys.Enter Then
            If mainfrm.isStudent(Me.PNumberTxt.Text) Then
                ' Passing isStudent does not guarantee a clinic record, so HealthNo is checked
                ' before any field is locked.
                st = mainfrm.getStdata(Val(PNumberTxt.Text))
                If st.HealthNo = 0 Then
                    MsgBox("هذا المريض ليس لديه سجل في العيادة")
                    Exit Sub
                End If
                healthNoTxt.Enabled = False
                PNumberTxt.Enabled = False
                Button2.Enabled = False
                NameTxt.Text = st.Name
                healthNoTxt.Text = st.HealthNo
            Else
                MsgBox("الرقم الذي ادخلته غير صحيح")
                PNumberTxt.Text = Nothing

            End If
        End If

    End Sub

    Private Sub healthNoTxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles healthNoTxt.KeyPress
        If (Convert.ToInt16(e.KeyChar) < 48 Or Convert.ToInt16(e.KeyChar) > 57) And Convert.ToInt16(e.KeyChar) >= 14 Then
            e.KeyChar = ChrW(0)
            Exit Sub
        End If
        If Not Convert.ToInt16(e.KeyChar) = Keys.Enter Then Exit Sub

        ' Val gives 0 for an empty box, so pressing Enter with nothing typed looks up health
        ' number 0.
        st = mainfrm.getStdataBYHealth(CInt(Val(healthNoTxt.Text)))

        If st.HealthNo = 0 Then
            MsgBox("لا يوجد لهذا المريض سجل طبي ")
            healthNoTxt.Text = ""
        Else
            NameTxt.Text = st.Name
            healthNoTxt.Text = st.HealthNo.ToString()
            PNumberTxt.Text = st.number
            NameTxt.Enabled = False
            PNumberTxt.Enabled = False
            healthNoTxt.Enabled = False
        End If
    End Sub

    Private Sub formretrival_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.takenformdate.Text = Date.Now.ToShortDateString
    End Sub

    Private Sub formretrival_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If PNumberTxt.Text <> Nothing Then
            PNumberTxt.Focus()
            ' Enter is handed to PNumberTxt only when the caller filled it before showing, so the
            ' KeyPress lookup runs on its own (under Mono, SendKeys types into the window that was
            ' active before this one).
            PNumberTxt_KeyPress(PNumberTxt, New KeyPressEventArgs(ControlChars.Cr))
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If healthNoTxt.Enabled Then
            MsgBox("اختر الطالب اولاً")
            Exit Sub
        End If
        If IsFormFilled(Me.Controls) = False Then
            MsgBox("املأ النموذج اولاً")
            Exit Sub
        End If

        ' At least one row must come back for this health number and form number pair, or nothing
        ' is inserted.
        Dim dt As DataTable = ForM_TABLETableAdapter1.DoIGetOne(Val(healthNoTxt.Text), Val(formNo.Text))
        If dt.Rows.Count = 0 Then
            MsgBox("تأكد من رقم النموذج")
            Exit Sub
        End If
        Try
            ' The date is the text set on Load, so a form left open past midnight stamps the
            ' earlier day. A failed insert shows the message and keeps the form open.
            ForM_TABLETableAdapter1.Insert(takenformdate.Text, Val(healthNoTxt.Text), 0, Val(formNo.Text))
            MsgBox("تم ارجاع النموذج بنجاح")
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
