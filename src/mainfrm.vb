''' <summary>
''' Main window. It starts sign-in and holds the menu of every screen; closing it ends the program,
''' since Verification, the application's main form, stays hidden. The other forms call its lookups
''' on the registry and clinic tables.
''' </summary>
Public Class mainfrm

    ''' <summary>
    ''' Sign-in starts once the window is shown, so that its Application.Exit does not dispose this
    ''' window in the middle of Show. Under Mono, an Application.Exit that sign-in makes in its Load,
    ''' before its own message loop runs, is taken by that loop and leaves the program running with
    ''' no window, so a sign-in that ends without an account ends the program here. Sign-in is
    ''' disposed first, since under Mono its finalizer fails once the window it belonged to is gone.
    ''' </summary>
    Private Sub mainfrm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim signIn As login = login
        signIn.ShowDialog()
        If appvar.user_table.Rows.Count <> 1 Then
            signIn.Dispose()
            End
        End If
    End Sub

    ''' <summary>
    ''' Under Mono, a dialog is only hidden when it closes, and a form left undisposed is finalized
    ''' at exit, after the form that owns it, and fails there; so every default form is disposed
    ''' here. Saving on exit is turned off, since Mono saves a setting that still holds its default
    ''' as empty, which the next start would take as the connection; the settings dialog saves its
    ''' own changes.
    ''' </summary>
    Private Sub mainfrm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Application.SaveMySettingsOnExit = False
        Application.Exit()
        For Each field As Reflection.FieldInfo In My.Forms.GetType().GetFields()
            Dim f As Form = TryCast(field.GetValue(My.Forms), Form)
            If f IsNot Nothing AndAlso f IsNot Me Then f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Numbers are stored without leading zeros, so a bare "42" and a padded "00000000042" find
    ''' the same row.
    ''' </summary>
    Private Function bare(ByVal number As Object) As String
        Return Val(number).ToString
    End Function

    Public Function isStudent(ByVal number As String) As Boolean
        Return CollegE_ST_TABLETableAdapter1.NumberSearch(bare(number)).Rows.Count > 0
    End Function

    ''' <summary>
    ''' ISPAID 1 means the student paid for this term.
    ''' </summary>
    Public Function ispaid(ByVal number As Double) As Boolean
        Return getStdata(number).IsPaid
    End Function

    ''' <summary>
    ''' HealthNo stays 0 when the student has no clinic file, and number stays 0 when the student is
    ''' not in the registry.
    ''' </summary>
    Public Function getStdata(ByVal number As Double) As SudentStuct
        Dim st As New SudentStuct
        Dim college As DataTable = CollegE_ST_TABLETableAdapter1.NumberSearch(bare(number))
        If college.Rows.Count = 0 Then Return st
        With college.Rows(0)
            st.number = Val(.Item("ST_NO").ToString)
            st.Name = .Item("ST_NAME").ToString.Trim
            st.IsPaid = Val(.Item("ISPAID").ToString) = 1
            st.LOACL_PHONE = .Item("LOACL_PHONE").ToString.Trim
            st.SPEC = .Item("SPEC").ToString.Trim
            st.PROGRAM = .Item("PROGRAM").ToString.Trim
            st.SEX = .Item("SEX").ToString.Trim
        End With
        Dim clinic As DataTable = CliniC_STUDENT_TABLETableAdapter1.numbersearch(bare(number))
        If clinic.Rows.Count > 0 Then
            With clinic.Rows(0)
                st.HealthNo = Val(.Item("HEALTH_NO").ToString)
                st.blood_type = .Item("BLOOD_GROUP").ToString.Trim
                st.ALLERGIES = .Item("ALLERGIES").ToString.Trim
                st.FAMILY_HISTORY = .Item("FAMILY_HISTORY").ToString.Trim
            End With
        End If
        Return st
    End Function

    Public Function getStdataBYHealth(ByVal healthNo As Integer) As SudentStuct
        Dim clinic As DataTable = CliniC_STUDENT_TABLETableAdapter1.HealthSearch(bare(healthNo))
        If clinic.Rows.Count = 0 Then Return New SudentStuct
        Return getStdata(Val(clinic.Rows(0)("ST_NO").ToString))
    End Function

    Public Function IsStInClinicByhealth(ByVal healthNo As String) As Boolean
        Return CliniC_STUDENT_TABLETableAdapter1.HealthSearch(bare(healthNo)).Rows.Count > 0
    End Function

    Public Function isEmployee(ByVal number As String) As Boolean
        Return CollegE_EMP_TABLETableAdapter1.NumberSearch(bare(number)).Rows.Count > 0
    End Function

    ''' <summary>
    ''' WORKING 1 means the employee still works at the university.
    ''' </summary>
    Public Function isWorking(ByVal number As String) As Boolean
        Return getEmdata(Val(number)).IsWorking
    End Function

    Public Function IsEmployeeInClinic(ByVal number As String) As Boolean
        Return CliniC_EMP_TABLETableAdapter1.numbersearch(bare(number)).Rows.Count > 0
    End Function

    ''' <summary>
    ''' When the employee is not in the registry, number is "0" and Name is "".
    ''' </summary>
    Public Function getEmdata(ByVal number As Double) As employee
        Dim em As New employee With {.number = "0", .Name = ""}
        Dim college As DataSet2.COLLEGE_EMP_TABLEDataTable = CollegE_EMP_TABLETableAdapter1.NumberSearch(bare(number))
        If college.Rows.Count = 0 Then Return em
        em.number = college(0).EM_NO.Trim
        em.Name = college(0).EM_NAME.Trim
        em.IsWorking = college(0).WORKING = 1
        Dim clinic As DataSet2.CLINIC_EMP_TABLEDataTable = CliniC_EMP_TABLETableAdapter1.numbersearch(bare(number))
        If clinic.Rows.Count > 0 Then
            em.HealthNo = clinic(0).HEALTH_NO.Trim
            em.blood_type = clinic(0).BLOOD_GROUB.Trim
            em.ALLERGIES = clinic.Rows(0)("ALLERGIES").ToString.Trim
            em.FAMILY_HISTORY = clinic.Rows(0)("FAMILY_HISTORY").ToString.Trim
            em.per = clinic(0).PERCENTAGE
        End If
        Return em
    End Function

    Public Function getEmdataByhealthNo(ByVal healthNo As Integer) As employee
        Dim clinic As DataSet2.CLINIC_EMP_TABLEDataTable = CliniC_EMP_TABLETableAdapter1.HealthSearch(bare(healthNo))
        If clinic.Rows.Count = 0 Then Return New employee With {.number = "0", .Name = ""}
        Return getEmdata(Val(clinic(0).EM_NO))
    End Function

    Private Sub createFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles createFormToolStripMenuItem.Click
        createForm.Show()
    End Sub

    Private Sub formretrivalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles formretrivalToolStripMenuItem.Click
        formretrival.Show()
    End Sub

    Private Sub formlistsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles formlistsToolStripMenuItem.Click
        formlists.Show()
    End Sub

    Private Sub Form1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form1ToolStripMenuItem.Click
        Form1.Show()
    End Sub

    Private Sub new_clinic_empToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_clinic_empToolStripMenuItem.Click
        new_clinic_emp.Show()
    End Sub

    Private Sub doctoremfrmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles doctoremfrmToolStripMenuItem.Click
        doctoremfrm.Show()
    End Sub

    Private Sub ph_entry_frmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ph_entry_frmToolStripMenuItem.Click
        ph_entry_frm.Show()
    End Sub

    Private Sub ph_out_stToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ph_out_stToolStripMenuItem.Click
        ph_out_st.Show()
    End Sub

    Private Sub ph_out_emToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ph_out_emToolStripMenuItem.Click
        ph_out_em.Show()
    End Sub

    Private Sub ph_out_distToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ph_out_distToolStripMenuItem.Click
        ph_out_dist.Show()
    End Sub

    Private Sub ph_out_emergToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ph_out_emergToolStripMenuItem.Click
        ph_out_emerg.Show()
    End Sub

    Private Sub USERACDEACToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USERACDEACToolStripMenuItem.Click
        USERACDEAC.Show()
    End Sub

    Private Sub AboutBox1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutBox1ToolStripMenuItem.Click
        AboutBox1.ShowDialog(Me)
    End Sub
End Class
